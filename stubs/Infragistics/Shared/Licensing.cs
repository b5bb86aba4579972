// Stand-in for the Infragistics.Shared licensing types (no registry serves the Infragistics controls).
// Written from the callers in 014; the provider refuses every licence, always.
using System;
using System.ComponentModel;

namespace Infragistics.Shared
{
    /// <summary>Kind of product a licence may come from.</summary>
    public enum ProductType
    {
        Platform,
        Framework
    }

    /// <summary>A product a component may be licensed with.</summary>
    public abstract class UltraProductInfoBase
    {
        public abstract string ProductName { get; }
        public abstract ProductType ProductType { get; }

        public override string ToString()
        {
            return ProductName;
        }
    }

    /// <summary>Name, registry path, code, id, version of one licensable product.</summary>
    public class UltraProductInfo : UltraProductInfoBase
    {
        private readonly string name;
        private readonly ProductType type;

        public UltraProductInfo(string productName, string registryPath, string productCode, Guid productId,
            bool isPlatform, ProductType productType, byte majorVersion, byte minorVersion)
        {
            name = productName;
            RegistryPath = registryPath;
            ProductCode = productCode;
            ProductId = productId;
            IsPlatform = isPlatform;
            type = productType;
            MajorVersion = majorVersion;
            MinorVersion = minorVersion;
        }

        public override string ProductName { get { return name; } }
        public override ProductType ProductType { get { return type; } }
        public string RegistryPath { get; private set; }
        public string ProductCode { get; private set; }
        public Guid ProductId { get; private set; }
        public bool IsPlatform { get; private set; }
        public byte MajorVersion { get; private set; }
        public byte MinorVersion { get; private set; }
    }

    /// <summary>Put on a licensed component: names the component and the products it comes with.</summary>
    [AttributeUsage(AttributeTargets.Class)]
    public abstract class UltraLicenseBaseAttribute : Attribute
    {
        protected UltraLicenseBaseAttribute(string componentName)
        {
            ComponentName = componentName;
        }

        public string ComponentName { get; private set; }

        public abstract UltraProductInfoBase[] GetLicensedWithProducts();
    }

    /// <summary>A granted licence. The provider below never grants one.</summary>
    public class UltraLicense : License
    {
        private readonly string key;

        public UltraLicense(string licenseKey)
        {
            key = licenseKey;
        }

        public override string LicenseKey { get { return key; } }

        public override void Dispose()
        {
        }
    }

    /// <summary>A component that holds the licence it was validated with.</summary>
    public interface IUltraLicensedComponent
    {
        UltraLicense License { get; }
    }

    /// <summary>
    /// Licence provider for the licensed components. There is no licence to be had here: every request is
    /// refused, so LicenseManager.Validate throws a LicenseException for every type.
    /// </summary>
    public class UltraLicenseProvider : LicenseProvider
    {
        public override License GetLicense(LicenseContext context, Type type, object instance, bool allowExceptions)
        {
            if (allowExceptions)
            {
                string products = "";
                UltraLicenseBaseAttribute attr = type == null ? null
                    : (UltraLicenseBaseAttribute)Attribute.GetCustomAttribute(type, typeof(UltraLicenseBaseAttribute), true);
                if (attr != null)
                {
                    UltraProductInfoBase[] list = attr.GetLicensedWithProducts();
                    if (list != null && list.Length > 0)
                        products = " It is licensed with: " + string.Join(", ", Array.ConvertAll(list, p => p.ProductName)) + ".";
                }
                string name = attr != null ? attr.ComponentName : (type != null ? type.Name : "component");
                throw new LicenseException(type, instance, "No valid licence was found for " + name + "." + products);
            }
            return null;
        }
    }
}
