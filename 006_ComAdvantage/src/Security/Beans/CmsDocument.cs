using System;
using System.IO;
using System.Collections;
using Org.BouncyCastle.X509;
using Org.BouncyCastle.X509.Store;
using Org.BouncyCastle.Cms;
using Org.BouncyCastle.Security;
using Org.BouncyCastle.Crypto;
using Com.Advantage.Security.Utils;
using Com.Advantage.Security.Cert;
using Com.Advantage.Security.Tsp;

namespace Com.Advantage.Security.Beans
{

    /// <summary> Representation of a CmsDocument</summary>
    public class CmsDocument : GenericDocument
    {
        /// <summary> Boolean value to which indicates whether the document has been loaded</summary>
        public bool IsLoaded
        {
            get
            {
                return this.loaded;
            }

        }
        /// <summary> Boolean value to which indicates whether the document has been encrypted</summary>
        public bool IsEncrypted
        {
            get
            {
                return this.encrypted;
            }

        }
        /// <summary> Boolean value to which indicates whether the document has been signed</summary>
        public bool IsSigned
        {
            get
            {
                return this.signed;
            }

        }
        /// <summary> Boolean value to which indicates whether the document has been signed and encrypted</summary>
        public bool IsSignedAndEncrypted
        {
            get
            {
                return this.signedAndEncrypted;
            }

        }
        private Org.BouncyCastle.Cms.CmsSignedDataGenerator signGen = new Org.BouncyCastle.Cms.CmsSignedDataGenerator();
        private Org.BouncyCastle.Cms.CmsEnvelopedDataGenerator encGen = new Org.BouncyCastle.Cms.CmsEnvelopedDataGenerator();
        private Org.BouncyCastle.Cms.CmsEnvelopedData encryptMessage = null;
        private Org.BouncyCastle.Cms.CmsSignedData signedMessage = null;
        private Org.BouncyCastle.Cms.CmsProcessable signdata = null;
        private Org.BouncyCastle.Cms.CmsProcessable encdata = null;
        private bool encrypted = false;
        private bool signed = false;
        private bool signedAndEncrypted = false;
        private bool loaded = false;

        /// <summary> Create a new instance of the CmsDocument</summary>
        public CmsDocument()
        {
        }

        /// <summary> Create a new instance of the CmsDocument and load the file as document</summary>
        /// <param name="fileUrl">The url to the file to load as document
        /// </param>
        /// <exception cref="DocumentException">If the file couldn't be loaded</exception>
        public CmsDocument(System.String fileUrl)
            : this()
        {
            documentUrl = fileUrl;
            fileType = Com.Advantage.Security.Utils.FileUtils.GetExtension(new System.IO.FileInfo(fileUrl));
            fileName = new System.IO.FileInfo(fileUrl).Name;
            try
            {
                document = Com.Advantage.Security.Utils.FileUtils.ReadFileInByteArray(fileUrl);
            }
            catch (System.Exception e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary> Load a new document either signed,encrypted,signed and encrypted or no crypto data</summary>
        /// <param name="file">The url to the file
        /// </param>
        /// <exception cref="DocumentException"> If the file couldn't be read</exception>
        override public void Load(System.String file)
        {
            document = null;
            documentUrl = null;
            signedMessage = null;
            encryptMessage = null;
            signedAndEncrypted = false;
            signed = false;
            encrypted = false;

            byte[] bytes = null;

            try
            {
                bytes = Com.Advantage.Security.Utils.FileUtils.ReadFileInByteArray(file);
            }
            catch (System.Exception)
            {
                throw new DocumentException("Could not load message");
            }

            try
            {
                signedMessage = new Org.BouncyCastle.Cms.CmsSignedData(bytes);

                loaded = true;
                signed = true;
                encrypted = false;
                signedAndEncrypted = false;

                //Write content to file
                System.IO.MemoryStream o = new System.IO.MemoryStream();
                signedMessage.SignedContent.Write(o);
                Document = o.ToArray();

                //Reset the signer, so another signer can be added
                Org.BouncyCastle.X509.Store.IX509Store x509Certs = signedMessage.GetCertificates("Collection");
                Org.BouncyCastle.X509.Store.IX509Store x509Crls = signedMessage.GetCrls("Collection");
                signGen.AddSigners(signedMessage.GetSignerInfos());
                signGen.AddCertificates(x509Certs);
                signGen.AddCrls(x509Crls);
            }
            catch (System.Exception)
            {
                signedMessage = null;
                loaded = false;
                signed = false;
                encrypted = false;
                signedAndEncrypted = false;
            }

            if (!loaded)
            {
                try
                {
                    encryptMessage = new Org.BouncyCastle.Cms.CmsEnvelopedData(bytes);
                    loaded = true;
                    encrypted = true;
                    signed = false;
                    signedAndEncrypted = false;
                }
                catch (System.Exception)
                {
                    encryptMessage = null;
                    loaded = false;
                    signed = false;
                    encrypted = false;
                    signedAndEncrypted = false;
                }
            }
            if (!loaded)
            {
                throw new DocumentException("Could not load message");
            }
        }

        /// <summary> Write the crypto data to file</summary>
        /// <param name="fileUrl">the url to the file</param>
        /// <exception cref="DocumentException"> If the file couldn't be written</exception>
        override public void Write(System.String fileUrl)
        {
            System.IO.FileStream fout = null;
            try
            {
                fout = System.IO.File.Create(fileUrl);
                byte[] bytes = null;
                if (IsSignedAndEncrypted)
                {
                    bytes = encryptMessage.GetEncoded();
                }
                else if (IsEncrypted)
                {
                    bytes = encryptMessage.GetEncoded();
                }
                else if (IsSigned)
                {
                    bytes = signedMessage.GetEncoded();
                }
                if (bytes != null)
                {
                    fout.Write(bytes, 0, bytes.Length);
                }
            }
            catch (System.IO.FileNotFoundException e)
            {
                throw new DocumentException(e.Message);
            }
            catch (System.IO.IOException e)
            {
                throw new DocumentException(e.Message);
            }
            finally
            {
                if (fout != null)
                {
                    try
                    {
                        fout.Close();
                    }
                    catch (System.Exception)
                    {
                    }
                }
            }
        }

        /// <summary> Sign the document.
        /// Set the packMessage to true
        /// </summary>
        /// <exception cref="DocumentException"> If the document couldn't be signed</exception>
        /// <seealso cref="Sign(bool)"/>
        public void Sign()
        {
            Sign(true);
        }

        /// <summary> Sign the document
        /// 
        /// </summary>
        /// <param name="packMessage">Whether the message and the crypto data should be store in the same message</param>
        /// <exception cref="DocumentException"> If the docuemnt could not be signed</exception>
        public void Sign(bool packMessage)
        {
            try
            {
                byte[] bytes = Document;
                signdata = new Org.BouncyCastle.Cms.CmsProcessableByteArray(bytes); //document to be signed

                if (packMessage)
                {
                    signedMessage = signGen.Generate(signdata, true);
                }
                else
                {
                    signedMessage = signGen.Generate(signdata);
                }
                signed = true;
            }
            catch (Org.BouncyCastle.Security.SecurityUtilityException e)
            {
                throw new DocumentException(e.Message, e);
            }
            catch (Org.BouncyCastle.Cms.CmsException e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary> Validate the certificate</summary>
        /// <param name="cert">The X509Manager Object
        /// </param>
        /// <param name="crlUrl">The url to the crl if it is available
        /// </param>
        /// <param name="ocspServerUrl"> The url to the Ocsp if it is available
        /// </param>
        /// <param name="crlServer"> The url to the server containing the crl
        /// </param>
        /// <returns> True if something has beend done with the certificate, CRL or Ocsp
        /// </returns>
        /// <exception cref="DocumentException"> If the certificate is not valid</exception>
        public bool ValidateCertificate(Com.Advantage.Security.Cert.X509Manager cert, System.String crlUrl, System.String ocspServerUrl, System.String crlServer)
        {
            bool performed = false;
            try
            {
                if (!cert.CheckValidity())
                {
                    return false;
                }
                if (cert.ValidateWithCrl(crlServer, crlUrl))
                {
                    performed = true;
                }
                else if (ocspServerUrl != null && cert.ValidateWithOcsp(ocspServerUrl))
                {
                    performed = true;
                }
                return performed;
            }
            catch (CertificateManagerException e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary> Validate a certificate</summary>
        /// <param name="certUrl">The url to the certificate
        /// </param>
        /// <param name="crlUrl"> The url to the crl is it is available
        /// </param>
        /// <param name="ocspServerUrl"> The url to the Ocsp either CRL or Ocsp is needed
        /// </param>
        /// <param name="crlServer"> The url to the server containing the crl
        /// </param>
        /// <returns> True if some valid
        /// </returns>
        /// <exception cref="DocumentException"> If the certificate is not valid</exception>
        public bool ValidateCertificate(System.String certUrl, System.String crlUrl, System.String ocspServerUrl, System.String crlServer)
        {
            try
            {
                Com.Advantage.Security.Cert.X509Manager cert = new Com.Advantage.Security.Cert.X509Manager(certUrl);
                return ValidateCertificate(cert, crlUrl, ocspServerUrl, crlServer);
            }
            catch (CertificateManagerException e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary> Get all the signers of the message</summary>
        /// <returns> Get all the signers of the message
        /// 
        /// </returns>
        public System.Collections.ArrayList GetSigners()
        {
            System.Collections.ArrayList signers = new System.Collections.ArrayList();
            Org.BouncyCastle.X509.Store.IX509Store x509Certs = signedMessage.GetCertificates("Collection");
            //The validate part only conserns the signer on the document so collect him/hers certificate via the certStore
            System.Collections.IEnumerator it = signedMessage.GetSignerInfos().GetSigners().GetEnumerator();
            while (it.MoveNext())
            {
                Org.BouncyCastle.Cms.SignerInformation signer = (Org.BouncyCastle.Cms.SignerInformation)it.Current;
                Org.BouncyCastle.X509.Store.X509CertStoreSelector csSel = signer.SignerID;
                System.Collections.ArrayList certCol = new System.Collections.ArrayList(x509Certs.GetMatches(csSel));
                signers.Add(certCol[0]);
            }
            return signers;
        }

        /// <summary> Verify all signs set on the document
        /// 
        /// The function will not validate any certificates included in the CMS file
        /// </summary>
        /// <returns> True if the verification succeded otherwise false
        /// 
        /// </returns>
        public System.Boolean VerifySigns()
        {
            bool valid = true;
            Org.BouncyCastle.X509.Store.IX509Store x509Certs = signedMessage.GetCertificates("Collection");
            //The validate part only conserns the signer on the document so collect him/hers certificate via the certStore
            System.Collections.IEnumerator it = signedMessage.GetSignerInfos().GetSigners().GetEnumerator();
            while (it.MoveNext())
            {
                Org.BouncyCastle.Cms.SignerInformation signer = (Org.BouncyCastle.Cms.SignerInformation)it.Current;
                Org.BouncyCastle.X509.Store.X509CertStoreSelector csSel = signer.SignerID;

                //Setting value of Key Type in b[0] position of KeyUsage array .		
                bool[] keyUsageArray = new System.Boolean[9];
                keyUsageArray[0] = true;

                //Setting values in KeyUsage attribute.
                csSel.KeyUsage = keyUsageArray;

                System.Collections.ArrayList certCol = new System.Collections.ArrayList(x509Certs.GetMatches(csSel));
                Org.BouncyCastle.X509.X509Certificate x509Cert = (Org.BouncyCastle.X509.X509Certificate)certCol[0];

                if (!signer.Verify(x509Cert.GetPublicKey()))
                {
                    valid = false;
                }
            }
            if (valid)
            {
                //save the data if verified ok
                signdata = signedMessage.SignedContent;
                System.IO.MemoryStream outs = new System.IO.MemoryStream();
                signdata.Write(outs);
                document = outs.ToArray();
            }
            return valid;
        }

        /// <summary> Verify all signs set on the document
        /// 
        /// The function may vary what it returns depending on whether the url to the CRL is set,
        /// whether the url to the server storing the CRL is set or if the url to the OCSP is set.
        /// 
        /// 1) If the urlCRL is set 
        /// 
        /// Then the function first validates the signer with the CRL. If the CRL doesn't validate
        /// the cert the function proceeds to the OCSP to see if the signer is there. So if the CRL is
        /// invalid and the OCSP is invalid as well this function will return false!
        /// 
        /// If the CRL is invalid the function will proceed to the OCSP to check the certificate.
        /// 
        /// If no CRL or OCSP server is specified the function, the function will return true if no exceptions are raised!
        /// 
        /// 2) If the urlCRL isn't set
        /// 
        /// The function will check the validity of the certificate with an OCSP server, if the ocspServerUrl has been set.
        /// If the OCSP url isn't set the function will return true if no exceptions are raised
        /// 
        /// </summary>
        /// <param name="crlUrl">Url to a CRL</param>
        /// <param name="crlServer">Url to a CRL Server</param>
        /// <param name="ocspServerUrl">Url to a OCSP Server</param>
        /// <returns> True if the verification succeded otherwise false</returns>
        public bool VerifySigns(System.String crlUrl, System.String crlServer, System.String ocspServerUrl)
        {
            bool valid = true;
            Org.BouncyCastle.X509.Store.IX509Store x509Certs = signedMessage.GetCertificates("Collection");
            //The validate part only conserns the signer on the document so collect him/hers certificate via the certStore
            System.Collections.IEnumerator it = signedMessage.GetSignerInfos().GetSigners().GetEnumerator();
            while (it.MoveNext())
            {
                Org.BouncyCastle.Cms.SignerInformation signer = (Org.BouncyCastle.Cms.SignerInformation)it.Current;
                Org.BouncyCastle.X509.Store.X509CertStoreSelector csSel = signer.SignerID;

                //Setting value of Key Type in b[0] position of KeyUsage array .		
                bool[] keyUsageArray = new System.Boolean[9];
                keyUsageArray[0] = true;

                //Setting values in KeyUsage attribute.
                csSel.KeyUsage = keyUsageArray;

                System.Collections.ArrayList certCol = new System.Collections.ArrayList(x509Certs.GetMatches(csSel));
                Org.BouncyCastle.X509.X509Certificate x509Cert = (Org.BouncyCastle.X509.X509Certificate)certCol[0];

                if ((!signer.Verify(x509Cert.GetPublicKey())) || (!ValidateCertificate(new Com.Advantage.Security.Cert.X509Manager(x509Cert), crlUrl, ocspServerUrl, crlServer)))
                {
                    valid = false;
                }
            }
            if (valid)
            {
                //save the data if verified ok
                signdata = signedMessage.SignedContent;
                System.IO.MemoryStream outs = new System.IO.MemoryStream();
                signdata.Write(outs);
                document = outs.ToArray();
            }
            return valid;
        }

        /// <summary> Verify all signs set on the document
        /// 
        /// The function will not validate any certificates included in the CMS file
        /// </summary>
        /// <returns> True if the verification succeded otherwise false</returns>
        public bool VerifySigns(System.String ocspServerUrl)
        {
            bool valid = true;
            Org.BouncyCastle.X509.Store.IX509Store x509Certs = signedMessage.GetCertificates("Collection");
            //The validate part only conserns the signer on the document so collect him/hers certificate via the certStore
            System.Collections.IEnumerator it = signedMessage.GetSignerInfos().GetSigners().GetEnumerator();
            while (it.MoveNext())
            {
                Org.BouncyCastle.Cms.SignerInformation signer = (Org.BouncyCastle.Cms.SignerInformation)it.Current;
                Org.BouncyCastle.X509.Store.X509CertStoreSelector csSel = signer.SignerID;

                //Setting value of Key Type in b[0] position of KeyUsage array .		
                bool[] keyUsageArray = new System.Boolean[9];
                keyUsageArray[0] = true;

                //Setting values in KeyUsage attribute.
                csSel.KeyUsage = keyUsageArray;

                System.Collections.ArrayList certCol = new System.Collections.ArrayList(x509Certs.GetMatches(csSel));
                Org.BouncyCastle.X509.X509Certificate x509Cert = (Org.BouncyCastle.X509.X509Certificate)certCol[0];

                if ((!signer.Verify(x509Cert.GetPublicKey())) || (!new Com.Advantage.Security.Cert.X509Manager(x509Cert).ValidateWithOcsp(ocspServerUrl)))
                {
                    valid = false;
                }
            }
            if (valid)
            {
                //save the data if verified ok
                signdata = signedMessage.SignedContent;
                System.IO.MemoryStream outs = new System.IO.MemoryStream();
                signdata.Write(outs);
                document = outs.ToArray();
            }
            return valid;
        }

        /// <summary> Extract the document and if other crypto methods has been performed
        /// </summary>
        /// <param name="key"> The private key of the recievers certificate</param>
        /// <param name="cert"> The recievers certificate</param>
        /// <exception cref="IOException"> If the reciever is not valid</exception>
        public void Decrypt(AsymmetricKeyParameter key, X509Certificate cert)
        {
            if (!key.IsPrivate)
                throw new System.ArgumentException("expected a private key", "key");

            RecipientID recipientId = new RecipientID();
            recipientId.SerialNumber = cert.SerialNumber;
            recipientId.Issuer = cert.IssuerDN;

            RecipientInformationStore recipients = encryptMessage.GetRecipientInfos();

            RecipientInformation recipient = recipients.GetFirstRecipient(recipientId);

            if (recipient != null)
            {
                byte[] recData = recipient.GetContent(key);
                try
                {
                    signedMessage = new Org.BouncyCastle.Cms.CmsSignedData(recData);
                    signedAndEncrypted = true;
                    encrypted = false;
                    signed = true;
                    System.IO.MemoryStream outs = new System.IO.MemoryStream();
                    signedMessage.SignedContent.Write(outs);
                    Document = outs.ToArray();
                }
                catch (System.Exception)
                {
                    document = recData;
                    signedAndEncrypted = false;
                    encrypted = false;
                    signed = false;
                }
            }
            else
            {
                throw new System.IO.IOException("Can't decrypt file, reciever not valid");
            }
        }

        /// <summary> Decrypt the encrypted document
        /// </summary>
        /// <param name="certificateType"> The type of certificate used for decryption</param>
        /// <param name="certificateUrl"> The url to the certificate which should bedecrypt the file</param>
        /// <param name="pwd">  The password to the recievers certificate, if the certificate is in a PKCS12 store
        /// </param>
        /// <exception cref="DocumentException"> If the information couldn't be decrypted</exception>
        public void Decrypt(int certificateType, System.String certificateUrl, System.String pwd)
        {

            Com.Advantage.Security.Cert.Pkcs12Manager pkcs12Manager = null;

            if (certificateType == PKCS12_CERTIFICATE)
            {
                pkcs12Manager = Pkcs12Manager.LoadPkcs12(certificateUrl, pwd);
            }
            Decrypt(pkcs12Manager.PrivateKey, pkcs12Manager.X509);
        }

        /// <summary> Encrypt a byte array and make a message</summary>
        public void Encrypt()
        {
            Encrypt(Org.BouncyCastle.Cms.CmsEnvelopedGenerator.RC2Cbc);
        }

        /// <summary> Encrypt a byte array and make a message</summary>
        /// <param name="algorithm"> The algorithm used to encrypt the message see http://asn1.elibel.tm.fr/cgi-bin/oid/browse for possible OID's
        /// </param>
        /// <exception cref="DocumentException"> If the CmsDocument couldn't be encrypted</exception>
        public void Encrypt(System.String algorithm)
        {
            if (Document == null)
            {
                throw new DocumentException("Document null, set the document first");
            }
            try
            {
                encdata = new Org.BouncyCastle.Cms.CmsProcessableByteArray(Document);
                encryptMessage = encGen.Generate(encdata, algorithm);
                encrypted = true;
            }
            catch (Org.BouncyCastle.Security.SecurityUtilityException e)
            {
                throw new DocumentException(e.Message, e);
            }
            catch (Org.BouncyCastle.Cms.CmsException e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary> Both sign and encrypt the byte array document</summary>
        /// <param name="encAlgorithm"> Algorithm used for encryption used to encrypt the message see http://asn1.elibel.tm.fr/cgi-bin/oid/browse for possible OID's
        /// </param>
        /// <exception cref="DocumentException"> If the document couldn't be signed or encrypted</exception>
        public void SignAndEncrypt(System.String encAlgorithm)
        {
            if (Document == null)
            {
                throw new DocumentException("Document null, set the document first");
            }
            try
            {
                Sign();
                encdata = new Org.BouncyCastle.Cms.CmsProcessableByteArray(signedMessage.GetEncoded());
                encryptMessage = encGen.Generate(encdata, encAlgorithm);
                signedAndEncrypted = true;
            }
            catch (System.IO.IOException e)
            {
                throw new DocumentException(e.Message, e);
            }
            catch (Org.BouncyCastle.Security.SecurityUtilityException e)
            {
                throw new DocumentException(e.Message, e);
            }
            catch (Org.BouncyCastle.Cms.CmsException e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary> Both sign and encrypt the byte array document
        /// 
        /// The algorithm used will be RC2Cbc
        /// </summary>
        /// <exception cref="DocumentException"> If the document couldn't be signed or encrypted</exception>
        public void SignAndEncrypt()
        {
            SignAndEncrypt(Org.BouncyCastle.Cms.CmsEnvelopedGenerator.RC2Cbc);
        }

        /// <summary> Add a reciever to the message</summary>
        /// <param name="certificateType">The type of certificate used</param>
        /// <param name="certificateUrl"> The url to the recievers certificate</param>
        /// <param name="pwd"> The password if the certificate used is a pkcs12 store
        /// </param>
        /// <exception cref="DocumentException"> If the reciever couldn't be added</exception>
        public void AddReciever(int certificateType, System.String certificateUrl, System.String pwd)
        {
            if (Document == null)
            {
                throw new DocumentException("Document null, set the document first");
            }

            Org.BouncyCastle.X509.X509Certificate cert = null;
            try
            {
                if (certificateType == PKCS12_CERTIFICATE)
                {
                    Com.Advantage.Security.Cert.Pkcs12Manager manager = Com.Advantage.Security.Cert.Pkcs12Manager.LoadPkcs12(certificateUrl, pwd);
                    cert = manager.X509;
                }
                else if (certificateType == X509_CERTIFICATE)
                {
                    Com.Advantage.Security.Cert.X509Manager manager = new Com.Advantage.Security.Cert.X509Manager(new System.IO.FileInfo(certificateUrl));
                    cert = manager.X509Certificate;
                }
                encGen.AddKeyTransRecipient(cert);
            }
            catch (Com.Advantage.Security.Cert.CertificateManagerException e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary> Add a reciever to the list of recievers, in all a certificate is the
        /// only you need to add a reciever
        /// </summary>
        /// <param name="cert"> The reciever certificate</param>
        /// <exception cref="DocumentException"> If the reciever couldn't be added</exception>
        public void AddReciever(X509Certificate cert)
        {
            try
            {
                encGen.AddKeyTransRecipient(cert);
            }
            catch (System.Exception e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary>Add a reciever to the list of recievers, in all a certificate is the
        /// only you need to add a reciever, but you need to specify what type of
        /// certificate is expected or how to read the certificate.
        /// 
        /// </summary>
        /// <param name="certificateType"> The type ofcertificate</param>
        /// <param name="certificateUrl"> The url to the certificate</param>
        /// <exception cref="DocumentException"> If the reciever couldn't be added</exception>
        public void AddReciever(int certificateType, System.String certificateUrl)
        {
            AddReciever(certificateType, certificateUrl, null);
        }

        /// <summary>Add the sign to the message</summary>
        /// <param name="pkey"> The private key of the signer</param>
        /// <param name="cert"> The certificate corresponding to the keypair</param>
        /// <param name="certChain"> The certificate chain</param>
        /// <exception cref="DocumentException"> If the sign couldn't be added</exception>
        public void AddSigner(Org.BouncyCastle.Crypto.AsymmetricKeyParameter pkey, X509Certificate cert, X509Certificate[] certChain)
        {
            if (!pkey.IsPrivate)
                throw new System.ArgumentException("expected a private key", "pkey");

            try
            {
                AddSigner(pkey, cert, Org.BouncyCastle.Cms.CmsSignedGenerator.DigestSha1, certChain);
            }
            catch (System.Exception e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary>Add the sign to the message</summary>
        /// <param name="pkey">The private key of the signer</param>
        /// <param name="cert"> The certificate corresponding to the keypair</param>
        /// <param name="algorithm"> The signing algorithm that should be used see http://asn1.elibel.tm.fr/cgi-bin/oid/browse for possible OID's
        /// </param>
        /// <param name="certChain"> The certificate chain</param>
        /// <exception cref="DocumentException"> If the sign couldn't be added</exception>
        public void AddSigner(Org.BouncyCastle.Crypto.AsymmetricKeyParameter pkey, X509Certificate cert, System.String algorithm, X509Certificate[] certChain)
        {
            if (!pkey.IsPrivate)
                throw new System.ArgumentException("expected a private key", "pkey");

            try
            {
                signGen.AddSigner(pkey, cert, algorithm);

                Org.BouncyCastle.X509.Store.IX509Store x509Certs = Org.BouncyCastle.X509.Store.X509StoreFactory.Create("Certificate/Collection", new Org.BouncyCastle.X509.Store.X509CollectionStoreParameters(MakeCertCollection(certChain)));
                signGen.AddCertificates(x509Certs);
            }
            catch (System.Exception e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        //Builds an ICollection from the certificate array for the store parameters
        private static System.Collections.ICollection MakeCertCollection(X509Certificate[] certs)
        {
            System.Collections.ArrayList temp = new System.Collections.ArrayList(certs.Length);
            X509Certificate[] arrayOfCert = certs;
            for (int i = 0; i < arrayOfCert.Length; i++)
            {
                X509Certificate cert = arrayOfCert[i];
                temp.Add(cert);
            }
            return temp;
        }

        /// <summary>Add the sign to the message</summary>
        /// <param name="certificateType"> The type of certificate used for decryption</param>
        /// <param name="certificateUrl">The url to the certificate</param>
        /// <param name="pwd">  The password if the certificate used is a pkcs12 store</param>
        /// <param name="algorithm"> The algorithm used to sign the file see http://asn1.elibel.tm.fr/cgi-bin/oid/browse for possible OID's</param>
        /// <exception cref="DocumentException"> If the sign couldn't be added</exception>
        public void AddSigner(int certificateType, System.String certificateUrl, System.String pwd, System.String algorithm)
        {
            if (Document == null)
            {
                throw new DocumentException("Document null, set the document first");
            }

            Com.Advantage.Security.Cert.Pkcs12Manager manager = null;
            try
            {
                if (certificateType == PKCS12_CERTIFICATE) manager = Com.Advantage.Security.Cert.Pkcs12Manager.LoadPkcs12(certificateUrl, pwd);

                signGen.AddSigner(manager.PrivateKey, manager.X509, algorithm);

                Org.BouncyCastle.X509.Store.IX509Store x509Certs = Org.BouncyCastle.X509.Store.X509StoreFactory.Create("Certificate/Collection", new Org.BouncyCastle.X509.Store.X509CollectionStoreParameters(MakeCertCollection(manager.CertChain)));
                signGen.AddCertificates(x509Certs);
            }
            catch (Com.Advantage.Security.Cert.CertificateManagerException e)
            {
                throw new DocumentException(e.Message, e);
            }
            catch (Org.BouncyCastle.Security.SecurityUtilityException e)
            {
                throw new DocumentException(e.Message, e);
            }
            catch (Org.BouncyCastle.X509.Store.X509StoreException e)
            {
                throw new DocumentException(e.Message, e);
            }
            catch (Org.BouncyCastle.Cms.CmsException e)
            {
                throw new DocumentException(e.Message, e);
            }
        }

        /// <summary> Add the signer to the CmsDocument, the algorithm used for signation will be SHA1
        /// </summary>
        /// <param name="certificateType"> The type of certificate use could be a X.509 certificate or a PKCS#12 store</param>
        /// <param name="certificateUrl">The url to the certificate</param>
        /// <param name="pwd"> The password if the certificate used is a pkcs12 store
        /// </param>
        /// <exception cref="DocumentException"> If the sign couldn't be added</exception>
        public void AddSigner(int certificateType, System.String certificateUrl, System.String pwd)
        {
            AddSigner(certificateType, certificateUrl, pwd, Org.BouncyCastle.Cms.CmsSignedGenerator.DigestSha1);
        }
    }
}
