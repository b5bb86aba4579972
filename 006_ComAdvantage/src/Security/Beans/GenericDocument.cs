using System;
using System.IO;

namespace Com.Advantage.Security.Beans
{
    /// <summary>
    /// Represents generic document to be signed
    /// </summary>
    public abstract class GenericDocument
    {
        public const int PKCS12_CERTIFICATE = 1;
        public const int X509_CERTIFICATE = 2;

        /// <summary>
        /// Represents the location on disk (file system) of the document to sign
        /// </summary>
        protected string documentUrl = null;

        /// <summary>
        /// Content of document to sign.
        /// </summary>
        protected byte[] document = null;
        
        /// <summary>
        /// Original name of file to sign.
        /// </summary>
        protected string fileName = "desconocido";

        /// <summary>
        /// Type of input document
        /// </summary>
        protected string fileType = "desconocido";

        abstract public void Write(String fileUrl);

        abstract public void Load(String file);

        /// <summary>
        /// Returns the value for the file location property
        /// </summary>
        /// <returns>The value for the file location property.</returns>
        public virtual string DocumentUrl
        {
            get { return documentUrl; }
            set { documentUrl = value; }
        }

        /// <summary>
        /// Returns the original name of the file to sign
        /// </summary>
        /// <returns>Original name of the file to sign</returns>
        public virtual string FileName
        {
            get { return fileName; }
            set { fileName = value; }
        }

        /// <summary>
        /// Returns the file content type: pdf, doc, jpg, etc.
        /// </summary>
        /// <returns>File content type</returns>
        public virtual string FileType
        {
            get { return fileType; }
            set { fileType = value; }
        }


        /// <summary>
        /// Returns the document.
        /// </summary>
        /// <returns>The document.</returns>
        public virtual byte[] Document
        {
            get { return document; }
            // Stores the caller's array itself rather than a copy, so later edits to that array
            // change the document.
            set { document = value; }
        }


        /// <summary>
        /// Writes the content of the document to the specified file
        /// </summary>
        /// <param name="fileUrl">file path where document to write</param>
        public virtual void GetDocumenToFile(string fileUrl)
        {
            // File.Create replaces any existing file at fileUrl; document must be set first, or
            // reading its Length throws.
            FileStream fos = File.Create(fileUrl);
            fos.Write(document, 0, document.Length);
            fos.Close();
        }

        /// <summary>
        /// Copies the content of the document into a memory stream.
        /// </summary>
        /// <returns>A MemoryStream holding the document.</returns>
        public MemoryStream GetDocumentToArray()
        {
            MemoryStream baos = new MemoryStream();
            // Wraps document read-only without copying it; ReadByte returns -1 at the end, which
            // stops the loop.
            Stream fis = new MemoryStream(document, false);
            int i;
            while ((i = fis.ReadByte()) > -1)
            {
                baos.WriteByte((Byte)i);
            }
            // Position is left at the end of the copied bytes, so callers must set it back to 0
            // before reading.
            return baos;
        }
    }
}
