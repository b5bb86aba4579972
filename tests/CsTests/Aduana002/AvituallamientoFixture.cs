using System;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using MdlGeneralesEX;
using Xunit;

namespace CsTests.Aduana002
{
    /// <summary>
    /// The backend stand-in on a free local port with its own data folder and MdlGeneralesEX's services
    /// pointed at it; the session opened as the login opens it; the units catalog written where
    /// ConsultaCatalogos writes it (catalogos\TIPO_UNIDADES.xml); a signing certificate for the user in
    /// configuracionLocal.xml; and the answers to the windows the screen opens: message boxes (their text
    /// is kept) and the signing window (signs). The program's files are put back on Dispose.
    /// </summary>
    public class AvituallamientoFixture : IDisposable
    {
        public readonly List<string> Mensajes = new List<string>();
        private readonly string datos = Path.Combine(Path.GetTempPath(), "aduana002-" + Guid.NewGuid().ToString("N"));
        private readonly string certificados = Path.Combine(Path.GetTempPath(), "aduana002-firmas-" + Guid.NewGuid().ToString("N"));
        private readonly Dictionary<string, byte[]> respaldos = new Dictionary<string, byte[]>();
        private readonly List<string> carpetasNuevas = new List<string>();
        private readonly Process servidor;

        public AvituallamientoFixture()
        {
            TcpListener sonda = new TcpListener(IPAddress.Loopback, 0);
            sonda.Start();
            int puerto = ((IPEndPoint)sonda.LocalEndpoint).Port;
            sonda.Stop();
            string exe = Path.Combine(Path.GetDirectoryName(typeof(AvituallamientoFixture).Assembly.Location), "Backend.exe");
            servidor = new Process();
            servidor.StartInfo = new ProcessStartInfo("mono", "\"" + exe + "\" --port " + puerto + " --data \"" + datos + "\"") { UseShellExecute = false, RedirectStandardOutput = true };
            ManualResetEvent listo = new ManualResetEvent(false);
            servidor.OutputDataReceived += (s, e) => { if (e.Data != null && e.Data.StartsWith("listening")) listo.Set(); };
            servidor.Start();
            servidor.BeginOutputReadLine();
            try
            {
                if (!listo.WaitOne(60000)) throw new InvalidOperationException("el servidor no inició");
                string url = "http://127.0.0.1:" + puerto + "/";
                Mod_valmelix.WS_WSEDIV2Control.Url = url + "EdiControl";
                Mod_valmelix.WS_WSEDIV2ControlEJB.Url = url + "ControlEJB";
                Mod_valmelix.WS_WSEDIV2Catalogos.Url = url + "EdiCatalogos";
                Mod_valmelix.WS_WSEDIV2CatalogosEJB.Url = url + "CatalogosEJB";

                foreach (string carpeta in new[] { "catalogos", "ORIGINAL", "FIRMADO" })
                {
                    string ruta = Path.Combine(Application.StartupPath, carpeta);
                    if (!Directory.Exists(ruta)) carpetasNuevas.Add(ruta);
                    Directory.CreateDirectory(ruta);
                }
                DataSet catalogos = new DataSet("Catalogos");
                DataTable unidades = catalogos.Tables.Add("TIPO_UNIDADES");
                foreach (string columna in new[] { "NID", "DESCRIPCION", "CBAJA" }) unidades.Columns.Add(columna, typeof(string));
                unidades.Rows.Add("1", "BULTO", "0");
                unidades.Rows.Add("2", "CAJA", "0");
                unidades.WriteXml(Respaldar(Path.Combine("catalogos", "TIPO_UNIDADES.xml")), XmlWriteMode.WriteSchema);

                new PkiServer.Pki(certificados).Issue("firmante", "secreto");
                DS_configuracionLocal configuracion = new DS_configuracionLocal();
                foreach (string usuario in new[] { "agente", "aduana" })
                    configuracion.firmas.AddfirmasRow(usuario, Path.Combine(certificados, "firmante.p12"), mdlGenerales.Encrypt("secreto", "<CLAVE_DESCIFRADO>", 128), "1", "", "", "");
                configuracion.WriteXml(Respaldar("configuracionLocal.xml"));

                Application.Idle += Responder;
            }
            catch
            {
                if (!servidor.HasExited) servidor.Kill();
                throw;
            }
        }

        /// <summary>The login's steps: ValidaUsuarios with the encoded name and password, then the decoded user.</summary>
        public void Entrar(string usuario)
        {
            object respuesta = Mod_valmelix.WS_WSEDIV2Control.ValidaUsuarios(mdlGenerales.Encriptado(usuario, ""), mdlGenerales.Encriptado(usuario + "123", ""));
            Mod_valmelix.PAR_ValidaUsuario = (MdlGeneralesEX.WSEDIV2Control.ValidaUsuario)mdlGenerales.DesEncriptaClaseValidaUsuario(respuesta, "");
            Mod_valmelix.PAR_DatosUsuario = Mod_valmelix.PAR_ValidaUsuario;
            Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa;
            Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario;
            Mod_valmelix.PAR_ControlMensajes = new clControlMensajes().ActualizaControlMensajes();
            Mod_valmelix.PAR_ValidaUsuario.usuario = usuario;
        }

        /// <summary>The messages shown since the last call.</summary>
        public List<string> Vistos()
        {
            List<string> lista = new List<string>(Mensajes);
            Mensajes.Clear();
            return lista;
        }

        /// <summary>The document as the server holds it now.</summary>
        public MdlGeneralesEX.WSEDIV2ControlEJB.ClsDocumento Consultar(string nid)
        {
            MdlGeneralesEX.WSEDIV2ControlEJB.ClsCifrado cifrado = new MdlGeneralesEX.WSEDIV2ControlEJB.ClsCifrado();
            cifrado.PCifrado = mdlGenerales.Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, nid);
            return Mod_valmelix.WS_WSEDIV2ControlEJB.DocumentoConsulta(long.Parse(nid), Mod_valmelix.PAR_ClsValidaUsuario, cifrado);
        }

        private string Respaldar(string nombre)
        {
            string ruta = Path.Combine(Application.StartupPath, nombre);
            respaldos[ruta] = File.Exists(ruta) ? File.ReadAllBytes(ruta) : null;
            return ruta;
        }

        private void Responder(object sender, EventArgs e)
        {
            foreach (Form forma in Application.OpenForms.Cast<Form>().ToList())
            {
                if (!forma.Visible || forma.IsDisposed) continue;
                if (forma.GetType().Name.Contains("MessageBox"))
                {
                    FieldInfo campo = forma.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
                    Mensajes.Add(campo != null ? (string)campo.GetValue(forma) : forma.Text);
                    Button boton = Controles(forma).OfType<Button>().FirstOrDefault(b => b.DialogResult == DialogResult.OK);
                    if (boton != null) boton.PerformClick(); else forma.Close();
                }
                else if (forma is firmaGenerarFirma)
                {
                    ((Button)forma.Controls.Find("tlbFirmar", true)[0]).PerformClick();
                    forma.Close();
                }
            }
        }

        public static IEnumerable<Control> Controles(Control padre)
        {
            return padre.Controls.Cast<Control>().SelectMany(c => new[] { c }.Concat(Controles(c)));
        }

        public void Dispose()
        {
            Application.Idle -= Responder;
            foreach (Form forma in Application.OpenForms.Cast<Form>().ToList()) forma.Dispose();
            foreach (KeyValuePair<string, byte[]> par in respaldos)
            {
                if (par.Value == null) File.Delete(par.Key); else File.WriteAllBytes(par.Key, par.Value);
            }
            foreach (string carpeta in carpetasNuevas) Directory.Delete(carpeta, true);
            if (Directory.Exists(certificados)) Directory.Delete(certificados, true);
            if (!servidor.HasExited) servidor.Kill();
            servidor.WaitForExit();
            if (Directory.Exists(datos)) Directory.Delete(datos, true);
        }
    }
}
