using System;
using System.IO;
using System.Text;
using Com.Advantage.Security.Beans;
using Com.Advantage.Security.Cert;
using Com.Advantage.Security.Tsp;
using Xunit;

namespace CsTests.ComAdvantage
{
    public class CmsDocumentTests : IClassFixture<PkiFixture>
    {
        readonly PkiFixture pki;
        readonly byte[] content = Encoding.ASCII.GetBytes("Manifiesto del buque VALMELIX 2024");
        readonly string original;

        public CmsDocumentTests(PkiFixture pki)
        {
            this.pki = pki;
            original = pki.File(Guid.NewGuid().ToString("N") + ".txt");
            File.WriteAllBytes(original, content);
        }

        string Signed()
        {
            CmsDocument doc = new CmsDocument(original);
            doc.AddSigner(1, pki.File("firmante.p12"), PkiFixture.Password);
            doc.Sign();
            doc.Write(original + ".p7m");
            return original + ".p7m";
        }

        [Fact]
        public void SignThenLoadAndVerify()
        {
            CmsDocument loaded = new CmsDocument();
            loaded.Load(Signed());

            Assert.True(loaded.IsSigned);
            Assert.True(loaded.VerifySigns());
            Assert.Equal(content, loaded.Document);
        }

        [Fact]
        public void EncryptThenDecrypt()
        {
            CmsDocument doc = new CmsDocument(original);
            doc.AddReciever(2, pki.File("firmante.cer"));
            doc.Encrypt();
            doc.Write(original + ".enc");

            CmsDocument loaded = new CmsDocument();
            loaded.Load(original + ".enc");
            Assert.True(loaded.IsEncrypted);
            Assert.NotEqual(content, File.ReadAllBytes(original + ".enc"));
            loaded.Decrypt(1, pki.File("firmante.p12"), PkiFixture.Password);
            Assert.Equal(content, loaded.Document);
        }

        [Fact]
        public void SignAndEncryptThenDecryptAndVerifyWithCrl()
        {
            CmsDocument doc = new CmsDocument(original);
            doc.AddSigner(1, pki.File("firmante.p12"), PkiFixture.Password);
            doc.AddReciever(2, pki.File("firmante.cer"));
            doc.SignAndEncrypt();
            doc.Write(original + ".sen");

            CmsDocument loaded = new CmsDocument();
            loaded.Load(original + ".sen");
            Assert.True(loaded.IsEncrypted);
            loaded.Decrypt(1, pki.File("firmante.p12"), PkiFixture.Password);
            Assert.True(loaded.IsSignedAndEncrypted);
            Assert.True(loaded.VerifySigns(original + ".crl", pki.Url + "crl", pki.Url + "ocsp"));
            Assert.Equal(content, loaded.Document);
        }

        [Fact]
        public void TamperedSignedFileFailsVerification()
        {
            string signed = Signed();
            byte[] bytes = File.ReadAllBytes(signed);
            int at = Encoding.ASCII.GetString(bytes).IndexOf("VALMELIX");
            bytes[at] = (byte)'X';
            File.WriteAllBytes(signed, bytes);

            CmsDocument loaded = new CmsDocument();
            loaded.Load(signed);
            Assert.True(loaded.IsSigned);
            // BouncyCastle throws on the digest mismatch; the caller (010 clDocuSign) counts that as not verified.
            Assert.Throws<Org.BouncyCastle.Cms.CmsException>(() => loaded.VerifySigns());
        }

        [Fact]
        public void CrlListingTheSignerMakesValidateWithCrlFail()
        {
            X509Manager revoked = new X509Manager(pki.File("revocado.cer"));

            Assert.True(revoked.CheckValidity());
            Assert.False(revoked.ValidateWithCrl(pki.Url + "crl", original + ".crl"));
            Assert.True(File.Exists(original + ".crl"));
        }

        [Fact]
        public void TimeStampTokenIsObtainedAndValidated()
        {
            TimeStampTokenUtil util = new TimeStampTokenUtil();
            Org.BouncyCastle.Tsp.TimeStampToken token = util.GetTimeStampToken(content, pki.Url + "tsa");

            Assert.Equal(util.getDigest(), token.TimeStampInfo.GetMessageImprintDigest());
            util.Validate(Convert.ToBase64String(token.GetEncoded()));
        }

        [Fact]
        public void TimeStampTokenWithoutItsSignersCertificateFailsValidation()
        {
            // A request that does not ask for the certificate gets a token that carries none.
            Org.BouncyCastle.Tsp.TimeStampRequest request = new Org.BouncyCastle.Tsp.TimeStampRequestGenerator()
                .Generate(Org.BouncyCastle.Tsp.TspAlgorithms.Sha1, new TimeStampTokenUtil().generateDigest(content));
            Org.BouncyCastle.Tsp.TimeStampToken token = new Org.BouncyCastle.Tsp.TimeStampResponse(
                new PkiServer.Pki(pki.Dir).TimeStamp(request.GetEncoded())).TimeStampToken;

            Assert.Throws<Org.BouncyCastle.Tsp.TspValidationException>(() => new TimeStampTokenUtil().Validate(token));
        }
    }
}
