/*
 * Gets and checks time stamps: a file is hashed with SHA-1, and only that hash is sent as a
 * timestamp query over HTTP POST to a time stamp authority. The reply is checked against its
 * request before the response or its token is returned. Tokens kept as Base64 text can be parsed
 * back and checked against the matching certificate the token carries. The hash from the most
 * recent request stays on the instance, where getDigest reads it.
 */
using System;
using System.IO;
using Org.BouncyCastle.Asn1;
using Org.BouncyCastle.Crypto;
using Org.BouncyCastle.Cms;
using Org.BouncyCastle.Math;
using Org.BouncyCastle.Security;
using Org.BouncyCastle.Tsp;
using Org.BouncyCastle.X509;
using Org.BouncyCastle.X509.Store;
using Org.BouncyCastle.Utilities;
using Org.BouncyCastle.Utilities.IO;
using Org.BouncyCastle.Utilities.Encoders;
using Org.BouncyCastle.Utilities.Date;

namespace Com.Advantage.Security.Tsp
{
    public class TimeStampTokenUtil
    {

        /// <summary>
        /// Overwritten by each call to getTimeStampResponse or GetTimeStampToken, so it holds only
        /// the last file's hash; it is null until one of them runs.
        /// </summary>
        private byte[] digest = null;

        /// <summary>
        /// Static, so every instance draws the random half of its nonces from this one generator.
        /// </summary>
        private static Org.BouncyCastle.Security.SecureRandom random = new Org.BouncyCastle.Security.SecureRandom();

        public TimeStampTokenUtil()
        {
        }

        /*
            * Digest for SHA1
            */
        public byte[] generateDigest(byte[] file)
        {
            // SHA-1 here must agree with the TspAlgorithms.Sha1 named in the requests built from
            // this digest, because the authority reads the imprint as a hash of that algorithm.
            Org.BouncyCastle.Crypto.IDigest digester = Org.BouncyCastle.Security.DigestUtilities.GetDigest("SHA1");
            
            // The whole array is hashed in one call; a null array throws here.
            digester.BlockUpdate(file, 0, file.Length);

            return Org.BouncyCastle.Security.DigestUtilities.DoFinal(digester);
        }

        private Org.BouncyCastle.Tsp.TimeStampResponse SendRequest(Uri uri, Org.BouncyCastle.Tsp.TimeStampRequest request)
        {
            byte[] bytes = request.GetEncoded();

            // The request body is the DER encoding, sent by POST with the timestamp-query content
            // type.
            System.Net.HttpWebRequest req = (System.Net.HttpWebRequest)System.Net.WebRequest.Create(uri);
            req.Method = "POST";
            req.ContentType = "application/timestamp-query";
            // ContentLength is set before the request stream opens, and the body that follows is
            // exactly that many bytes.
            req.ContentLength = bytes.Length;

            System.IO.Stream outputStream = req.GetRequestStream();
            outputStream.Write(bytes, 0, bytes.Length);
            // Closing the stream ends the body before GetResponse waits for the reply.
            outputStream.Close();

            System.Net.HttpWebResponse resp = (System.Net.HttpWebResponse)req.GetResponse();

            System.IO.Stream respStream = new System.IO.BufferedStream(resp.GetResponseStream());

            // The response is parsed from the stream before it is closed.
            Org.BouncyCastle.Tsp.TimeStampResponse response = new Org.BouncyCastle.Tsp.TimeStampResponse(respStream);
            respStream.Close();
            return response;
        }

        public Org.BouncyCastle.Tsp.TimeStampResponse getTimeStampResponse(byte[] file, String urlTsr)
        {
            Org.BouncyCastle.Tsp.TimeStampRequestGenerator generator = new Org.BouncyCastle.Tsp.TimeStampRequestGenerator();
            // Asks the authority to put its certificate in the token, and Validate(TimeStampToken)
            // later searches those certificates for the signer.
            generator.SetCertReq(true);

            //Calculate digest of the file and pass it to the tsa. We are actually only sending the message imprint to tsa  
            digest = generateDigest(file);
            // The nonce here is the fixed value 100, while GetTimeStampToken builds a new one for
            // each call.
            Org.BouncyCastle.Tsp.TimeStampRequest request = generator.Generate(Org.BouncyCastle.Tsp.TspAlgorithms.Sha1, digest, Org.BouncyCastle.Math.BigInteger.ValueOf(100));

            System.Uri uri = null;

            uri = new Uri(urlTsr);


            Org.BouncyCastle.Tsp.TimeStampResponse response = SendRequest(uri, request);

            // Throws if the response does not answer this request, so any returned response has
            // passed this check.
            response.Validate(request);



            return response;

        }

        public Org.BouncyCastle.Tsp.TimeStampToken GetTimeStampToken(byte[] file, String urlTsr)
        {
            Org.BouncyCastle.Tsp.TimeStampRequestGenerator generator = new Org.BouncyCastle.Tsp.TimeStampRequestGenerator();
            generator.SetCertReq(true);

            //Calculate digest of the file and pass it to the tsa. We are actually only sending the message imprint to tsa  
            digest = generateDigest(file);
            Org.BouncyCastle.Tsp.TimeStampRequest request = generator.Generate(Org.BouncyCastle.Tsp.TspAlgorithms.Sha1, digest, TimeStampTokenUtil.GenerateNonce());

            Uri uri = new Uri(urlTsr);

            Org.BouncyCastle.Tsp.TimeStampResponse response = SendRequest(uri, request);

            response.Validate(request);

            return response.TimeStampToken;
        }

        private static Org.BouncyCastle.Math.BigInteger GenerateNonce()
        {
            // Current Unix milliseconds fill the high bits and 64 random bits the low ones. The
            // random part is below 2^64, so adding it never reaches the time part: time 3 with
            // random 7 gives 3·2^64 + 7.
            Org.BouncyCastle.Math.BigInteger time = BigInteger.ValueOf(DateTimeUtilities.CurrentUnixMs());
            Org.BouncyCastle.Math.BigInteger rand = new Org.BouncyCastle.Math.BigInteger(64, random);

            return time.ShiftLeft(64).Add(rand);
        }

        public static Org.BouncyCastle.Tsp.TimeStampToken GetTimeStampToken(String tokenString)
        {
            // The text must be Base64 of a CMS signed-data structure; Convert throws
            // FormatException on text that is not Base64.
            Org.BouncyCastle.Cms.CmsSignedData signed = new Org.BouncyCastle.Cms.CmsSignedData(System.Convert.FromBase64String(tokenString));
            return new Org.BouncyCastle.Tsp.TimeStampToken(signed);
        }

        //Overloads
        public void Validate(String tokenString)
        {
            Org.BouncyCastle.Cms.CmsSignedData signed = new Org.BouncyCastle.Cms.CmsSignedData(System.Convert.FromBase64String(tokenString));
            Org.BouncyCastle.Tsp.TimeStampToken token = new Org.BouncyCastle.Tsp.TimeStampToken(signed);
            Validate(token);
        }

        public void Validate(Org.BouncyCastle.Tsp.TimeStampToken token)
        {
            Org.BouncyCastle.Cms.SignerID signerId = token.SignerID;
            Org.BouncyCastle.Math.BigInteger certSerialnumber = signerId.SerialNumber;
            Org.BouncyCastle.X509.Store.IX509Store certStore = token.GetCertificates("Collection");

            // A null selector matches every certificate in the token.
            System.Collections.ICollection certificates = certStore.GetMatches(null);

            Org.BouncyCastle.X509.X509Certificate tsaCert = null;

            System.Collections.IEnumerator iterator = certificates.GetEnumerator();
            while (iterator.MoveNext())
            {
            	Org.BouncyCastle.X509.X509Certificate cert = (Org.BouncyCastle.X509.X509Certificate) iterator.Current;
                // With a signer serial number, the last certificate whose serial equals it wins.
                // Without one, the first certificate in the store is kept.
                if(certSerialnumber != null)
                {
                    if(cert.SerialNumber.Equals(certSerialnumber))
                    {
                        tsaCert = cert;
                    }
                }
                else
                {
                    if(tsaCert == null)
                    {
                        tsaCert = cert;
                    }
                }
            }

            // Reached when the token carries no certificates or none has the signer's serial
            // number.
            if (tsaCert == null)
            {
                throw new Org.BouncyCastle.Tsp.TspValidationException("no certificate in the token matches its signer");
            }

            // Checks the token against the chosen certificate and throws on failure instead of
            // returning a result.
            token.Validate(tsaCert);
        }

        public byte[] getDigest()
        {
            return digest;
        }
    }
}
