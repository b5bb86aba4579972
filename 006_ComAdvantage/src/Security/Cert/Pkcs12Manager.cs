using System;
using System.IO;
using Org.BouncyCastle.Crypto;
using Org.BouncyCastle.Pkcs;
using Org.BouncyCastle.X509;

namespace Com.Advantage.Security.Cert
{
    /// <summary>
    /// The signer's (or receiver's) private key, certificate and certificate chain read from a PKCS#12 store.
    /// </summary>
    public class Pkcs12Manager
    {
        private AsymmetricKeyParameter privateKey;
        private X509Certificate x509;
        private X509Certificate[] certChain;

        /// <summary> The private key of the store's key entry</summary>
        public AsymmetricKeyParameter PrivateKey
        {
            get { return privateKey; }
        }

        /// <summary> The certificate of the store's key entry</summary>
        public X509Certificate X509
        {
            get { return x509; }
        }

        /// <summary> The certificate chain of the key entry, starting with its own certificate</summary>
        public X509Certificate[] CertChain
        {
            get { return certChain; }
        }

        /// <summary> Load the first key entry of a PKCS#12 file</summary>
        /// <param name="path">The path to the .p12/.pfx file</param>
        /// <param name="pwd">The password of the store</param>
        /// <exception cref="CertificateManagerException">If the store couldn't be read or holds no key</exception>
        public static Pkcs12Manager LoadPkcs12(String path, String pwd)
        {
            try
            {
                Pkcs12Store store;
                using (FileStream input = File.OpenRead(path))
                {
                    store = new Pkcs12Store(input, (pwd ?? "").ToCharArray());
                }
                foreach (String alias in store.Aliases)
                {
                    if (!store.IsKeyEntry(alias)) continue;

                    Pkcs12Manager manager = new Pkcs12Manager();
                    manager.privateKey = store.GetKey(alias).Key;
                    manager.x509 = store.GetCertificate(alias).Certificate;
                    X509CertificateEntry[] chain = store.GetCertificateChain(alias);
                    if (chain == null)
                    {
                        manager.certChain = new X509Certificate[] { manager.x509 };
                    }
                    else
                    {
                        manager.certChain = new X509Certificate[chain.Length];
                        for (int i = 0; i < chain.Length; i++) manager.certChain[i] = chain[i].Certificate;
                    }
                    return manager;
                }
            }
            catch (Exception e)
            {
                throw new CertificateManagerException("Could not load the PKCS12 store " + path + ": " + e.Message, e);
            }
            throw new CertificateManagerException("The PKCS12 store " + path + " holds no private key");
        }
    }
}
