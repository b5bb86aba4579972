// Example for the AES library (007): encrypts the text given on the command line with AesEncryptor
// (a key from a pass phrase, AES-128 CBC with a new IV) and decrypts it back with the same object.
// Usage: mono AesExample.exe <text...>
using System;
using encrip;

namespace AesExample
{
	internal static class Program
	{
		private static int Main(string[] args)
		{
			string text = string.Join(" ", args);
			AesEncryptor aes = new AesEncryptor("frase de paso");
			byte[] encrypted = aes.EncryptMessage(text);
			Console.WriteLine("encrypted: " + Convert.ToBase64String(encrypted));
			Console.WriteLine("decrypted: " + aes.DecryptMessageToString(encrypted));
			return 0;
		}
	}
}
