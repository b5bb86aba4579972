/*
 * Static helpers that read a whole file into memory and split a file name at its last dot into a
 * base name and a lower-cased extension, plus string constants for common extensions. CmsDocument
 * uses ReadFileInByteArray and GetExtension when it loads a file.
 */
using System;
using System.IO;

namespace Com.Advantage.Security.Utils
{

    public class FileUtils
    {

        public static byte[] ReadFileInByteArray(System.IO.FileInfo file)
        {
            System.IO.FileStream input = file.OpenRead();
            try
            {
                System.IO.MemoryStream bout = new System.IO.MemoryStream();
                byte[] buffer = new byte[4096];
                int n;
                // Reads 4096-byte chunks until Read returns 0, so a file of any length ends up in
                // the MemoryStream.
                while ((n = input.Read(buffer, 0, buffer.Length)) > 0)
                    bout.Write(buffer, 0, n);
                return bout.ToArray();
            }
            finally
            {
                // The file stream is closed even when reading throws.
                if (input != null)
                    input.Close();
            }
        }

        public static byte[] ReadFileInByteArray(System.String aFileName)
        {
            return FileUtils.ReadFileInByteArray(new System.IO.FileInfo(aFileName));
        }

        public static System.String GetExtension(System.IO.FileInfo f)
        {
            System.String s = f.Name;

            return FileUtils.GetExtension(s);
        }

        public static System.String GetExtension(System.String s)
        {
            System.String ext = null;
            int i = s.LastIndexOf('.');
            // The dot must be neither the first nor the last character: "Report.PDF" gives "pdf",
            // while ".profile", "notes." and "README" give null.
            if (i > 0 && i < s.Length - 1)
            {
                ext = s.Substring(i + 1).ToLower();
            }
            return ext;
        }

        public static System.String GetFileName(System.IO.FileInfo f)
        {
            System.String s = f.Name;

            return FileUtils.GetFileName(s);
        }

        public static System.String GetFileName(System.String s)
        {
            System.String name = null;
            int i = s.LastIndexOf('.');

            // Same dot rule as GetExtension: "archive.tar.gz" gives "archive.tar", and a name with
            // no usable dot gives null rather than the whole name.
            if (i > 0 && i < s.Length - 1)
            {
                name = s.Substring(0, i);
            }
            return name;
        }

        public const System.String TXT = "txt";
        public const System.String TEX = "tex";
        public const System.String PS = "ps";
        public const System.String HTML = "html";
        public const System.String HTM = "htm";
        public const System.String PDF = "pdf";
        public const System.String AU = "au";
        public const System.String WAV = "wav";
        public const System.String MP3 = "mp3";
        public const System.String RAM = "ram";
        public const System.String MPEG = "mpeg";
        public const System.String MPG = "mpg";
        public const System.String DVD = "vob";
        public const System.String MOV = "mov";
        public const System.String JPEG = "jpeg";
        public const System.String JPG = "jpg";
        public const System.String GIF = "gif";
        public const System.String BMP = "bmp";
        /// <summary>
        /// W6, W97 and W2000 all hold "doc", so a name matching one of them matches all three.
        /// </summary>
        public const System.String W6 = "doc";
        public const System.String W97 = "doc";
        public const System.String W2000 = "doc";
        public const System.String PPT = "ppt";
        public const System.String EXCEL = "xls";
        public const System.String OUTLOOK = "pst";
        public const System.String ACCESS = "mdb";
    }
}
