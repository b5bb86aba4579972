// Stand-in for the certificate authority behind the CRL, OCSP and time-stamp servers that
// Com.Advantage.Security (006) asks: a test CA kept in one folder, which issues PKCS#12 signers,
// keeps a list of revoked certificates and builds every answer with BouncyCastle.
using System;
using System.Collections;
using System.IO;
using Org.BouncyCastle.Asn1;
using Org.BouncyCastle.Asn1.X509;
using Org.BouncyCastle.Crypto;
using Org.BouncyCastle.Crypto.Generators;
using Org.BouncyCastle.Crypto.Operators;
using Org.BouncyCastle.Math;
using Org.BouncyCastle.Ocsp;
using Org.BouncyCastle.OpenSsl;
using Org.BouncyCastle.Pkcs;
using Org.BouncyCastle.Security;
using Org.BouncyCastle.Tsp;
using Org.BouncyCastle.X509;
using Org.BouncyCastle.X509.Extension;
using Org.BouncyCastle.X509.Store;

namespace PkiServer
{
    public class Pki
    {
        const string SigAlg = "SHA256WithRSA";
        static readonly SecureRandom Random = new SecureRandom();

        readonly string dir;
        readonly AsymmetricKeyParameter caKey, tsaKey;
        readonly X509Certificate caCert, tsaCert;

        /// <summary>Uses the CA (ca.key, ca.cer) and time-stamp signer (tsa.key, tsa.cer) of the folder, making what is missing.</summary>
        public Pki(string dir)
        {
            this.dir = dir;
            Directory.CreateDirectory(dir);
            if (!File.Exists(FilePath("ca.key")) || !File.Exists(FilePath("ca.cer")))
            {
                AsymmetricCipherKeyPair pair = NewKeyPair();
                X509V3CertificateGenerator gen = NewCert(new X509Name("CN=VALMELIX Test CA,O=VALMELIX"), pair.Public, 3650);
                gen.SetIssuerDN(new X509Name("CN=VALMELIX Test CA,O=VALMELIX"));
                gen.AddExtension(X509Extensions.BasicConstraints, true, new BasicConstraints(true));
                gen.AddExtension(X509Extensions.KeyUsage, true, new KeyUsage(KeyUsage.KeyCertSign | KeyUsage.CrlSign | KeyUsage.DigitalSignature));
                Save("ca", pair.Private, gen.Generate(new Asn1SignatureFactory(SigAlg, pair.Private, Random)));
            }
            caKey = LoadKey("ca.key");
            caCert = LoadCert("ca.cer");
            if (!File.Exists(FilePath("tsa.key")) || !File.Exists(FilePath("tsa.cer")))
            {
                AsymmetricCipherKeyPair pair = NewKeyPair();
                X509V3CertificateGenerator gen = NewIssued(new X509Name("CN=VALMELIX Test TSA,O=VALMELIX"), pair.Public);
                gen.AddExtension(X509Extensions.KeyUsage, true, new KeyUsage(KeyUsage.DigitalSignature | KeyUsage.NonRepudiation));
                gen.AddExtension(X509Extensions.ExtendedKeyUsage, true, new ExtendedKeyUsage(KeyPurposeID.IdKPTimeStamping));
                Save("tsa", pair.Private, gen.Generate(new Asn1SignatureFactory(SigAlg, caKey, Random)));
            }
            tsaKey = LoadKey("tsa.key");
            tsaCert = LoadCert("tsa.cer");
        }

        /// <summary>Writes name.p12 (key, certificate and CA certificate, protected by password) and name.cer.</summary>
        public void Issue(string name, string password)
        {
            AsymmetricCipherKeyPair pair = NewKeyPair();
            X509V3CertificateGenerator gen = NewIssued(new X509Name("CN=" + name + ",O=VALMELIX"), pair.Public);
            gen.AddExtension(X509Extensions.KeyUsage, true, new KeyUsage(KeyUsage.DigitalSignature | KeyUsage.NonRepudiation | KeyUsage.KeyEncipherment | KeyUsage.DataEncipherment));
            X509Certificate cert = gen.Generate(new Asn1SignatureFactory(SigAlg, caKey, Random));

            Pkcs12Store store = new Pkcs12StoreBuilder().Build();
            store.SetKeyEntry(name, new AsymmetricKeyEntry(pair.Private),
                new X509CertificateEntry[] { new X509CertificateEntry(cert), new X509CertificateEntry(caCert) });
            using (FileStream output = File.Create(FilePath(name + ".p12")))
            {
                store.Save(output, password.ToCharArray(), Random);
            }
            File.WriteAllBytes(FilePath(name + ".cer"), cert.GetEncoded());
        }

        /// <summary>Adds the certificate in that file to the folder's revoked.txt (serial in hex and the time, one a line).</summary>
        public void Revoke(string cerPath)
        {
            X509Certificate cert = new X509CertificateParser().ReadCertificate(File.ReadAllBytes(cerPath));
            if (!cert.IssuerDN.Equivalent(caCert.SubjectDN)) throw new ArgumentException(cerPath + " was not issued by this CA");
            File.AppendAllText(FilePath("revoked.txt"), cert.SerialNumber.ToString(16) + " " + DateTime.UtcNow.ToString("o") + "\n");
        }

        /// <summary>A CRL of the revoked certificates, signed by the CA, valid for one day.</summary>
        public byte[] Crl()
        {
            X509V2CrlGenerator gen = new X509V2CrlGenerator();
            gen.SetIssuerDN(caCert.SubjectDN);
            gen.SetThisUpdate(DateTime.UtcNow);
            gen.SetNextUpdate(DateTime.UtcNow.AddDays(1));
            gen.AddExtension(X509Extensions.AuthorityKeyIdentifier, false, new AuthorityKeyIdentifierStructure(caCert));
            foreach (DictionaryEntry e in Revoked())
            {
                gen.AddCrlEntry((BigInteger)e.Key, (DateTime)e.Value, CrlReason.Unspecified);
            }
            return gen.Generate(new Asn1SignatureFactory(SigAlg, caKey, Random)).GetEncoded();
        }

        /// <summary>The signed OCSP answer to a request: good, revoked, or unknown for certificates of another issuer.</summary>
        public byte[] Ocsp(byte[] request)
        {
            OcspReq req;
            try
            {
                req = new OcspReq(request);
            }
            catch (Exception)
            {
                return new OCSPRespGenerator().Generate(OCSPRespGenerator.MalformedRequest, null).GetEncoded();
            }
            Hashtable revoked = Revoked();
            BasicOcspRespGenerator gen = new BasicOcspRespGenerator(caCert.GetPublicKey());
            foreach (Req r in req.GetRequestList())
            {
                CertificateID id = r.GetCertID();
                CertificateStatus status;
                if (!id.MatchesIssuer(caCert)) status = new UnknownStatus();
                else if (revoked.ContainsKey(id.SerialNumber)) status = new RevokedStatus((DateTime)revoked[id.SerialNumber], CrlReason.Unspecified);
                else status = CertificateStatus.Good;
                gen.AddResponse(id, status);
            }
            BasicOcspResp basic = gen.Generate(SigAlg, caKey, new X509Certificate[] { caCert }, DateTime.UtcNow);
            return new OCSPRespGenerator().Generate(OCSPRespGenerator.Successful, basic).GetEncoded();
        }

        /// <summary>The RFC 3161 answer to a time-stamp request, its token signed by the TSA certificate.</summary>
        public byte[] TimeStamp(byte[] request)
        {
            TimeStampRequest req = new TimeStampRequest(request);
            TimeStampTokenGenerator tokenGen = new TimeStampTokenGenerator(tsaKey, tsaCert, TspAlgorithms.Sha256, "2.999.1");
            tokenGen.SetCertificates(X509StoreFactory.Create("Certificate/Collection",
                new X509CollectionStoreParameters(new ArrayList { tsaCert, caCert })));
            TimeStampResponseGenerator gen = new TimeStampResponseGenerator(tokenGen, TspAlgorithms.Allowed);
            return gen.Generate(req, new BigInteger(64, Random), DateTime.UtcNow).GetEncoded();
        }

        Hashtable Revoked()
        {
            Hashtable revoked = new Hashtable();
            if (!File.Exists(FilePath("revoked.txt"))) return revoked;
            foreach (string line in File.ReadAllLines(FilePath("revoked.txt")))
            {
                string[] parts = line.Split(' ');
                if (parts.Length == 2)
                {
                    revoked[new BigInteger(parts[0], 16)] = DateTime.Parse(parts[1], null, System.Globalization.DateTimeStyles.RoundtripKind);
                }
            }
            return revoked;
        }

        X509V3CertificateGenerator NewIssued(X509Name subject, AsymmetricKeyParameter publicKey)
        {
            X509V3CertificateGenerator gen = NewCert(subject, publicKey, 730);
            gen.SetIssuerDN(caCert.SubjectDN);
            gen.AddExtension(X509Extensions.BasicConstraints, true, new BasicConstraints(false));
            gen.AddExtension(X509Extensions.AuthorityKeyIdentifier, false, new AuthorityKeyIdentifierStructure(caCert));
            return gen;
        }

        static X509V3CertificateGenerator NewCert(X509Name subject, AsymmetricKeyParameter publicKey, int days)
        {
            X509V3CertificateGenerator gen = new X509V3CertificateGenerator();
            gen.SetSerialNumber(new BigInteger(63, Random).Add(BigInteger.One));
            gen.SetSubjectDN(subject);
            gen.SetNotBefore(DateTime.UtcNow.AddDays(-1));
            gen.SetNotAfter(DateTime.UtcNow.AddDays(days));
            gen.SetPublicKey(publicKey);
            gen.AddExtension(X509Extensions.SubjectKeyIdentifier, false, new SubjectKeyIdentifierStructure(publicKey));
            return gen;
        }

        static AsymmetricCipherKeyPair NewKeyPair()
        {
            RsaKeyPairGenerator gen = new RsaKeyPairGenerator();
            gen.Init(new KeyGenerationParameters(Random, 2048));
            return gen.GenerateKeyPair();
        }

        void Save(string name, AsymmetricKeyParameter key, X509Certificate cert)
        {
            using (StreamWriter w = new StreamWriter(FilePath(name + ".key")))
            {
                new PemWriter(w).WriteObject(key);
            }
            File.WriteAllBytes(FilePath(name + ".cer"), cert.GetEncoded());
        }

        AsymmetricKeyParameter LoadKey(string file)
        {
            using (StreamReader r = new StreamReader(FilePath(file)))
            {
                object o = new PemReader(r).ReadObject();
                return o is AsymmetricCipherKeyPair ? ((AsymmetricCipherKeyPair)o).Private : (AsymmetricKeyParameter)o;
            }
        }

        X509Certificate LoadCert(string file)
        {
            return new X509CertificateParser().ReadCertificate(File.ReadAllBytes(FilePath(file)));
        }

        string FilePath(string file)
        {
            return Path.Combine(dir, file);
        }
    }
}
