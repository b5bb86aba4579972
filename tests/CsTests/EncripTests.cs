using encrip;
using Xunit;

namespace CsTests
{
    public class EncripTests
    {
        [Fact]
        public void EncryptThenDecryptWithTheSameInstanceGivesTheText()
        {
            var aes = new AesEncryptor("clave de prueba");
            byte[] cipher = aes.EncryptMessage("Mensaje del puerto 123");
            Assert.NotEqual("Mensaje del puerto 123", System.Text.Encoding.ASCII.GetString(cipher));
            Assert.Equal("Mensaje del puerto 123", aes.DecryptMessageToString(cipher));
            Assert.Equal("Descarga en el muelle Nº 3, año 2026", aes.DecryptMessageToString(aes.EncryptMessage("Descarga en el muelle Nº 3, año 2026")));
        }
    }
}
