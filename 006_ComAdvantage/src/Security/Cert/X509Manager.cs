using System;
using System.IO;
using System.Net;
using Org.BouncyCastle.Asn1;
using Org.BouncyCastle.Asn1.Ocsp;
using Org.BouncyCastle.Asn1.Oiw;
using Org.BouncyCastle.Asn1.X509;
using Org.BouncyCastle.Crypto;
using Org.BouncyCastle.Ocsp;
using Org.BouncyCastle.Security;
using Org.BouncyCastle.Security.Certificates;
using Org.BouncyCastle.X509;
using Org.BouncyCastle.X509.Extension;

namespace Com.Advantage.Security.Cert
{
    /// <summary>
    /// An X.509 certificate with its checks: validity period, revocation by CRL and by OCSP.
    /// </summary>
    public class X509Manager
    {
        private X509Certificate cert;

        /// <summary> Read the certificate (DER or PEM) from a file</summary>
        /// <exception cref="CertificateManagerException">If the file holds no readable certificate</exception>
        public X509Manager(String path)
            : this(new FileInfo(path))
        {
        }

        /// <summary> Read the certificate (DER or PEM) from a file</summary>
        /// <exception cref="CertificateManagerException">If the file holds no readable certificate</exception>
        public X509Manager(FileInfo file)
        {
            try
            {
                using (FileStream input = file.OpenRead())
                {
                    cert = new X509CertificateParser().ReadCertificate(input);
                }
            }
            catch (Exception e)
            {
                throw new CertificateManagerException("Could not read the certificate " + file.FullName + ": " + e.Message, e);
            }
            if (cert == null)
            {
                throw new CertificateManagerException("No certificate in " + file.FullName);
            }
        }

        public X509Manager(X509Certificate cert)
        {
            this.cert = cert;
        }

        public X509Certificate X509Certificate
        {
            get { return cert; }
        }

        /// <summary> Whether today lies within the certificate's validity period</summary>
        public bool CheckValidity()
        {
            try
            {
                cert.CheckValidity();
                return true;
            }
            catch (CertificateExpiredException)
            {
                return false;
            }
            catch (CertificateNotYetValidException)
            {
                return false;
            }
        }

        /// <summary> Check the certificate against a CRL of its issuer</summary>
        /// <param name="crlServer">The url the CRL is downloaded from; null or empty when there is none</param>
        /// <param name="crlUrl">The CRL file: the download is stored there, or, without a server, it is read from there</param>
        /// <returns>True if a CRL of the certificate's issuer was checked and does not list the certificate;
        /// false if it lists it or there is no CRL of that issuer to check</returns>
        /// <exception cref="CertificateManagerException">If the CRL couldn't be downloaded or read</exception>
        public bool ValidateWithCrl(String crlServer, String crlUrl)
        {
            X509Crl crl;
            try
            {
                byte[] data;
                if (!String.IsNullOrEmpty(crlServer))
                {
                    using (WebClient client = new WebClient())
                    {
                        data = client.DownloadData(crlServer);
                    }
                    if (!String.IsNullOrEmpty(crlUrl)) File.WriteAllBytes(crlUrl, data);
                }
                else if (!String.IsNullOrEmpty(crlUrl) && File.Exists(crlUrl))
                {
                    data = File.ReadAllBytes(crlUrl);
                }
                else
                {
                    return false;
                }
                crl = new X509CrlParser().ReadCrl(data);
            }
            catch (Exception e)
            {
                throw new CertificateManagerException("Could not get the CRL: " + e.Message, e);
            }
            if (crl == null || !crl.IssuerDN.Equivalent(cert.IssuerDN))
            {
                return false;
            }
            return !crl.IsRevoked(cert);
        }

        /// <summary> Ask an OCSP responder about the certificate</summary>
        /// <param name="url">The url of the OCSP responder</param>
        /// <returns>True if the issuer's signed answer says the certificate is good, false if revoked or unknown</returns>
        /// <exception cref="CertificateManagerException">If the responder couldn't be asked or its answer can't be trusted</exception>
        public bool ValidateWithOcsp(String url)
        {
            try
            {
                // The request names the certificate by its issuer's name hash and key hash; the key hash is the
                // SHA-1 of the issuer's public key, which the authority key identifier carries.
                AuthorityKeyIdentifier aki = AuthorityKeyIdentifier.GetInstance(
                    X509ExtensionUtilities.FromExtensionValue(cert.GetExtensionValue(X509Extensions.AuthorityKeyIdentifier)));
                IDigest sha1 = DigestUtilities.GetDigest("SHA1");
                byte[] issuerName = cert.IssuerDN.GetEncoded();
                sha1.BlockUpdate(issuerName, 0, issuerName.Length);
                CertificateID id = new CertificateID(new CertID(new AlgorithmIdentifier(OiwObjectIdentifiers.IdSha1, DerNull.Instance),
                    new DerOctetString(DigestUtilities.DoFinal(sha1)), new DerOctetString(aki.GetKeyIdentifier()), new DerInteger(cert.SerialNumber)));

                OcspReqGenerator generator = new OcspReqGenerator();
                generator.AddRequest(id);
                byte[] answer;
                using (WebClient client = new WebClient())
                {
                    client.Headers.Add("Content-Type", "application/ocsp-request");
                    answer = client.UploadData(url, "POST", generator.Generate().GetEncoded());
                }

                OcspResp resp = new OcspResp(answer);
                if (resp.Status != OcspRespStatus.Successful)
                {
                    throw new CertificateManagerException("The OCSP responder answered status " + resp.Status);
                }
                BasicOcspResp basic = (BasicOcspResp)resp.GetResponseObject();

                // The answer must be signed by the certificate's issuer: the responder certificate that signed it
                // must be the one whose key signed the certificate.
                X509Certificate issuer = null;
                foreach (X509Certificate c in basic.GetCerts())
                {
                    if (c.SubjectDN.Equivalent(cert.IssuerDN) && SignedBy(cert, c)) issuer = c;
                }
                if (issuer == null || !basic.Verify(issuer.GetPublicKey()))
                {
                    throw new CertificateManagerException("The OCSP answer is not signed by the certificate's issuer");
                }

                foreach (SingleResp single in basic.Responses)
                {
                    if (single.GetCertID().Equals(id))
                    {
                        return single.GetCertStatus() == CertificateStatus.Good;
                    }
                }
                return false;
            }
            catch (CertificateManagerException)
            {
                throw;
            }
            catch (Exception e)
            {
                throw new CertificateManagerException("Could not check the certificate with OCSP: " + e.Message, e);
            }
        }

        private static bool SignedBy(X509Certificate cert, X509Certificate issuer)
        {
            try
            {
                cert.Verify(issuer.GetPublicKey());
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }
    }
}
