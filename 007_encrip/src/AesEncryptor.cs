using System;
using System.Security.Cryptography;
using System.Text;

namespace encrip
{
   public class AesEncryptor
   {
      RijndaelManaged AesCipher;
      private string _PassPhrase;

      //================================================================
      // default CTOR 
      //================================================================
      public AesEncryptor()
      {
         InitCipher();
         return;
      }

      public AesEncryptor(string PassPhrase)
      {
         InitCipher(PassPhrase);
         _PassPhrase = PassPhrase;
         return;
      }
      
      /// <summary>
      /// Every instance starts with a random IV, so an instance decrypting another's output must
      /// first be given the IV used for encryption through this setter.
      /// </summary>
      public byte[] Iv
      {
         get { return AesCipher.IV;  }
         set { AesCipher.IV = value; }
      }
      
      public byte[] GenerateNewIv()
      {
         AesCipher.GenerateIV();
         return AesCipher.IV;
      }
      
      public string PassPhrase
      {
         set 
         { 
            _PassPhrase = value; 
            // Only the key changes here; the IV chosen at construction stays in place.
            setKey(value);
         }
      }
      
      private static string FormatByteArray(byte[] b) 
      {
            StringBuilder sb = new StringBuilder(b.Length * 2);
            for (int i = 0; i < b.Length; i++)
            {
                // Each byte becomes two uppercase hex digits and a space, so {0x0A, 0xFF} gives
                // "0A FF ".
                sb.Append(string.Format("{0:X2} ", b[i]));
            }
            return sb.ToString();
        }

      public byte[] Encrypt(byte[] plainText)
      {
         // A new transform is built per call from the current Key and IV; PKCS7 always adds
         // padding, so 5 input bytes give 16 output bytes and 16 give 32.
         ICryptoTransform enc = AesCipher.CreateEncryptor();
         return enc.TransformFinalBlock(plainText, 0, plainText.Length);
      }
      
      public byte[] EncryptMessage(string plainText)
      {
         return Encrypt(Encoding.UTF8.GetBytes(plainText));
      }
      
      public byte[] DecryptMessage(byte[] cipherText)
      {
         ICryptoTransform dec = AesCipher.CreateDecryptor();
         return dec.TransformFinalBlock(cipherText, 0, cipherText.Length);
      }
      
      public string DecryptMessageToString(byte[] cipherText)
      {
         try
         {
            // A ciphertext whose length is not a multiple of 16, or whose padding does not check
            // out after a wrong key or IV, throws here.
            byte[] result = DecryptMessage(cipherText);
            return ByteArrayToString(result);
         }
         catch
         {
            // Any exception from decryption or conversion ends up as this marker text rather than
            // propagating to the caller.
            return "(garbled)";
         }
      }
      
      private static string ByteArrayToString(byte[] data) 
      {
         char[] chars = new char[Encoding.UTF8.GetCharCount(data, 0, data.Length)];
         Encoding.UTF8.GetChars(data, 0, data.Length, chars, 0);
         return new string(chars);
      }
      
      //================================================================
      // Init the engine by building a packet cipher.
      // Then set key from passphrase
      // IV was already set by CreateChipher()
      //================================================================
      private void InitCipher(string key)
      {
         CreateCipher();
         setKey(key);
      }
      private void setKey(string key)
      {
         // The passphrase fills a 16-byte key: "abc" gives its three ASCII bytes followed by 13
         // zero bytes, a 20-character phrase keeps only its first 16, and non-ASCII characters
         // become '?'.
         byte[] keyBytes = System.Text.Encoding.ASCII.GetBytes(key);
         byte[] rawKey = new byte[16];
         int len = rawKey.Length;
         if(len > keyBytes.Length)
            len = keyBytes.Length;
         Array.Copy(keyBytes, rawKey, len);
         AesCipher.Key = rawKey;
      }
      
      /** 
      * Init the engine by building a packet cipher.
      * 
      * Set the key to the supplied value.
      */
      private void InitCipher(byte[] key)
      {
         CreateCipher();
         AesCipher.Key = key;
      }
      
      
      /** 
      * Init the engine by building a packet cipher.
      * 
      * Generate a single use key.
      */
      private void InitCipher()
      {
         CreateCipher();
         AesCipher.GenerateKey();
      }

      /** 
      * Init the engine by building a block cipher.
      */
      private void CreateCipher()
      {
         // An existing cipher object is reused, but its settings are reapplied and a fresh random
         // IV replaces the previous one.
         if(AesCipher == null)
            AesCipher = new RijndaelManaged();
         // A 128-bit key and block size make this AES-128 in CBC mode with PKCS7 padding.
         AesCipher.KeySize  = 128;
         AesCipher.BlockSize  = 128;
         AesCipher.Mode    = CipherMode.CBC;
         AesCipher.Padding = PaddingMode.PKCS7;
         AesCipher.GenerateIV();
      }
   }//end class encryptor
}//end namespace encrip
