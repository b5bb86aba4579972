using System.Data;
using System.Linq;
using System.Windows.Forms;
using AduanaAvituallamiento;
using MdlGeneralesEX;
using MdlGeneralesEX.WSEDIV2ControlEJB;
using Xunit;

namespace CsTests.Aduana002
{
    /// <summary>
    /// DocumentoAvituallamiento (provisions taken aboard a vessel) as VALMELIX opens it, against the
    /// backend stand-in, through its own toolbar.
    /// </summary>
    public class AvituallamientoTests : IClassFixture<AvituallamientoFixture>
    {
        private readonly AvituallamientoFixture f;

        public AvituallamientoTests(AvituallamientoFixture fixture)
        {
            f = fixture;
        }

        /// <summary>As the Aduana tab opens it (principal.vb, "Avituallamiento").</summary>
        private static DocumentoAvituallamiento Abrir()
        {
            DocumentoAvituallamiento forma = new DocumentoAvituallamiento();
            forma.Init((mdlGenerales.enumEstadoDeDocumento)100, (mdlGenerales.enumTipoDocumento)14, (mdlGenerales.enumRolesUsuario)1, 0, null, 0);
            forma.Show();
            return forma;
        }

        /// <summary>As the tray opens a stored document (documentoConsultasAvanzadas.4.vb).</summary>
        private static DocumentoAvituallamiento AbrirDeLaBandeja(ClsDocumento documento)
        {
            DocumentoAvituallamiento forma = new DocumentoAvituallamiento();
            forma.Init((mdlGenerales.enumEstadoDeDocumento)int.Parse(documento.nidestado_documento), (mdlGenerales.enumTipoDocumento)14, (mdlGenerales.enumRolesUsuario)1, int.Parse(documento.nid), null, mdlGenerales.enumAccionesDeDocumento.VerDocumento);
            forma.Show();
            return forma;
        }

        private static T Control<T>(Form forma, string nombre) where T : Control
        {
            return (T)forma.Controls.Find(nombre, true)[0];
        }

        /// <summary>The rows of "Relación Material" (gridRelacionEquipo's table).</summary>
        private static DataTable Material(Form forma)
        {
            return ((DataSet)Control<Infragistics.Win.UltraWinGrid.UltraGrid>(forma, "gridRelacionEquipo").DataSource).Tables["RelacionAvituallamiento"];
        }

        /// <summary>A new document: water and flour for voyage V-0231 of vessel 1, as the vessel search leaves it.</summary>
        private static void Llenar(DocumentoAvituallamiento forma, string viaje)
        {
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick();
            Control<Control>(forma, "txtNidBuque").Text = "1";
            Control<Control>(forma, "txtBuque").Text = "MSC AURORA";
            Control<Control>(forma, "txtViaje").Text = viaje;
            Control<Control>(forma, "txtDescripcion").Text = "VIVERES PARA LA TRIPULACION";
            DataTable material = Material(forma);
            material.Rows.Add("AGUA POTABLE", 200, "2", 1500.5);
            material.Rows.Add("HARINA", 40, "1", 820);
        }

        [Fact]
        public void SeCreaGuardaApruebaYSeLeeDeVuelta()
        {
            f.Entrar("agente");
            DocumentoAvituallamiento forma = Abrir();
            Llenar(forma, "V-0231");
            f.Vistos();

            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick();
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos());
            string nid = forma.gobjEJBDocumento.nid;
            ClsAduanaMultipleAvitualla[] guardado = f.Consultar(nid).documentoAduanaMultiple[0].aduanaMultipleAvitualla;
            Assert.Equal(new[] { "AGUA POTABLE", "HARINA" }, guardado.Select(m => m.descripcion));
            Assert.Equal("CAJA", guardado[0].tipo_de_embalaje);
            Assert.Equal("V-0231", guardado[1].nidviaje);

            Material(forma).Rows[1]["Cantidad"] = 45;
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick();
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos());

            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick();
            Assert.Equal("Aprobado", Control<Control>(forma, "txtEstado").Text);
            forma.Close();

            ClsDocumento documento = f.Consultar(nid);
            Assert.Equal("2", documento.nidestado_documento);
            f.Entrar("aduana");
            DocumentoAvituallamiento leido = AbrirDeLaBandeja(documento);
            Assert.Equal("MSC AURORA", Control<Control>(leido, "txtBuque").Text);
            Assert.Equal("V-0231", Control<Control>(leido, "txtViaje").Text);
            Assert.Equal(45, Material(leido).Rows[1]["Cantidad"]);
            Assert.Equal("CAJA", Material(leido).Rows[0]["nombreEmbalaje"]);
            leido.Close();
        }

        [Fact]
        public void SinViajeNoSeGuardaYSeDiceQueFalta()
        {
            f.Entrar("agente");
            DocumentoAvituallamiento forma = Abrir();
            Llenar(forma, "");
            f.Vistos();

            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick();
            Assert.Contains("Debe llenar todos los campos ", f.Vistos());
            Assert.Equal("Debe Seleccionar el numero de viaje", forma.errorProviderForm.GetError(Control<Control>(forma, "txtViaje")));
            Assert.True(string.IsNullOrEmpty(forma.gobjEJBDocumento.nid));
            forma.Close();
        }
    }
}
