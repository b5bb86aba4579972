/*
 * A command-line harness for the CmsDocument wrapper. Main copies ten arguments into the public
 * path fields, and startTest uses those fields. It first writes a signed file, an encrypted file
 * and a signed-and-encrypted file from one original. It then reloads each of the three, decrypting
 * and verifying as needed, and prints the result.
 */
using System;
using System.Security.Cryptography.X509Certificates;
using Com.Advantage.Security.Beans;

namespace Com.Advantage.DocuSign.Test{
	
	public class SignedDataTest{
		
		public String originalFile = null;
		public String certificate = null;
		public String certificatePwd = null;
		public String x509CertificateFile = null;
		public String encryptedFile = null;
		public String signedFile = null;
		public String signedAndEncryptedFile = null;

		public String crlFile = null;
		public String crlServer = null;
		public String ocspServer = null;

		public SignedDataTest(){}


		/// <summary>
		/// The order matters because steps 4 to 6 read the files that steps 1 to 3 write. Running a
		/// load step first would read a missing file or output left from an earlier run.
		/// </summary>
		public void startTest(){
			//1.- Firma
			Sign();
			//2.- Encriptacion
			Encrypt();
			//3.- Firma - Encriptacion
			SignAndEncrypt();
			//4.- Carga objeto Firmado
			LoadSigned();
			//5.- Carga objeto Encriptado
			LoadEncrypted();
			//6.- Carga objeto firmado y encriptado
			LoadSignedAndEncrypted();
		}

		public void Sign(){
			//Lee el archivo original
			CmsDocument sd = new CmsDocument(originalFile);
			//Agrega un firmante (PKCS12)
			sd.AddSigner(CmsDocument.PKCS12_CERTIFICATE,certificate,certificatePwd);
			//Firma
			sd.Sign(true);
			//Escribe el archivo firmado
			sd.Write(signedFile);
		}
		/// <summary>
		/// LoadEncrypted decrypts with the PKCS12 certificate and password, so that credential has
		/// to belong to the receiver added here from the X509 file.
		/// </summary>
		public void Encrypt(){
			//Lee el archivo
			CmsDocument ed = new CmsDocument(originalFile);
			//Agrega un receptor (X509)
			ed.AddReciever(CmsDocument.X509_CERTIFICATE,x509CertificateFile);
			//Encripta
			ed.Encrypt();
			//Escribe el archivo encriptado
			ed.Write(encryptedFile);
			

		}
		public void SignAndEncrypt(){
			//Lee el archivo
			CmsDocument sed = new CmsDocument(originalFile);
			//Agrega un firmante (PKCS12)
			sed.AddSigner(CmsDocument.PKCS12_CERTIFICATE,certificate,certificatePwd);
			//Agrega un receptor (X509)
			sed.AddReciever(CmsDocument.X509_CERTIFICATE,x509CertificateFile);
			//Firma y encripta
			sed.SignAndEncrypt();
			//Escribe el archivo firmado y encriptado
			sed.Write(signedAndEncryptedFile);

		}
		public void LoadSigned(){
			CmsDocument sd = new CmsDocument();
			sd.Load(signedFile);
			// Verification runs only when the loaded file reports a signature. An unsigned file
			// prints nothing.
			if(sd.IsSigned){
				try{
					// The CRL file, CRL server and OCSP server all come straight from arguments 8
					// to 10. Any exception thrown during verification becomes a console message,
					// so the remaining test steps still run.
					if(sd.VerifySigns(crlFile,crlServer,ocspServer)){

						Console.WriteLine("Sign validated");
						Console.WriteLine("El documento original es:");
						// The content bytes are decoded with the platform default encoding, so a
						// non-text original prints unreadable characters.
						Console.WriteLine(System.Text.Encoding.Default.GetString(sd.Document));
					}else{
						Console.WriteLine("Sign not valid");
					}
				}catch(Exception){
					Console.WriteLine("Error validating sign");
				}
			}
		}
		public void LoadEncrypted(){
			CmsDocument ed = new CmsDocument();
			ed.Load(encryptedFile);
			if(ed.IsEncrypted){
				ed.Decrypt(CmsDocument.PKCS12_CERTIFICATE,certificate,certificatePwd);
				Console.WriteLine("El documento original es:");
				Console.WriteLine(System.Text.Encoding.Default.GetString(ed.Document));
			}
		}
		public void LoadSignedAndEncrypted(){
			CmsDocument sed = new CmsDocument();
			sed.Load(signedAndEncryptedFile);
			// Decryption comes before the signed check. The signed-and-encrypted flag is only read
			// after decrypting, and if it is false nothing is printed.
			if(sed.IsEncrypted){
				sed.Decrypt(CmsDocument.PKCS12_CERTIFICATE,certificate,certificatePwd);
				if(sed.IsSignedAndEncrypted){
					if(sed.VerifySigns(crlFile,crlServer,ocspServer)){
						Console.WriteLine("Sign validated");
						Console.WriteLine("El documento original es:");
						Console.WriteLine(System.Text.Encoding.Default.GetString(sed.Document));
					}else{
						Console.WriteLine("Sign not valid");
					} 
				}
			}
		}

		public static void Main(String[] args){
			// Fewer than ten arguments prints the count received and the usage list, then exits
			// without running any step. Arguments beyond the tenth are ignored.
			if(args.Length<10){
				Console.WriteLine(args.Length);
				Console.WriteLine("Especifique todos los parametros....");
				Console.WriteLine("Lista de Parametros:");
				Console.WriteLine("1.- Ruta al archivo original a encriptar, firmar y firmar-encriptar");
				Console.WriteLine("2.- Ruta al certificado PKCS12");
				Console.WriteLine("3.- Contraseña del certificado");
				Console.WriteLine("4.- Ruta al certificado X509 (cer)");
				Console.WriteLine("5.- Ruta del archivo de salida para la encripcion");
				Console.WriteLine("6.- Ruta del archivo de salida para la firma");
				Console.WriteLine("7.- Ruta del archivo de salida para la firma-encripcion");
				Console.WriteLine("8.- Ruta del archivo de validacion de certificados CRL");
				Console.WriteLine("9.- Ruta del servidor para descargar el archivo CRL");
				Console.WriteLine("10.- Ruta del servidor OCSP");

			}else{
				SignedDataTest sdt = new SignedDataTest();
				// The argument positions follow the usage list above. For example, args[4] is the
				// encryption output (item 5) and args[5] is the signature output (item 6).
				sdt.originalFile = args[0];
				sdt.certificate = args[1];
				sdt.certificatePwd = args[2];
				sdt.x509CertificateFile = args[3];
				sdt.encryptedFile = args[4];
				sdt.signedFile = args[5];
				sdt.signedAndEncryptedFile = args[6];
				sdt.crlFile = args[7];
				sdt.crlServer = args[8];
				sdt.ocspServer = args[9];

				sdt.startTest();
			}
		}
	}
}
