using System;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Reflection;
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

        /// <summary>Nuevo, and the voyage of vessel 1 as the vessel search leaves it, with a description.</summary>
        private static void Encabezado(DocumentoAvituallamiento forma, string viaje)
        {
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick();
            Control<Control>(forma, "txtNidBuque").Text = "1";
            Control<Control>(forma, "txtBuque").Text = "MSC AURORA";
            Control<Control>(forma, "txtViaje").Text = viaje;
            Control<Control>(forma, "txtDescripcion").Text = "VIVERES PARA LA TRIPULACION";
        }

        /// <summary>A new document: water and flour for voyage V-0231 of vessel 1, as the vessel search leaves it.</summary>
        private static void Llenar(DocumentoAvituallamiento forma, string viaje)
        {
            Encabezado(forma, viaje);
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

        /// <summary>
        /// The lines typed in the add row of "Relación Material", as the user does: a click on its first cell, then each
        /// value keyed to the control that holds the focus (its first key opens the cell's editor, which takes the rest)
        /// and Tab to the next one, Enter after the last. Each key goes through the control's preprocessing, then to the
        /// control, as the message loop hands it on; with nothing holding the focus it goes nowhere.
        /// </summary>
        private static void Teclear(DocumentoAvituallamiento forma, string[][] lineas)
        {
            DataGridView plantilla = Control<Infragistics.Win.UltraWinGrid.UltraGrid>(forma, "gridRelacionEquipo").Controls.OfType<DataGridView>().Single();
            foreach (string[] linea in lineas)
            {
                Rectangle celda = plantilla.GetCellDisplayRectangle(plantilla.Columns.Cast<DataGridViewColumn>().Where(c => c.Visible).OrderBy(c => c.DisplayIndex).First().Index, 0, false);
                IntPtr punto = new IntPtr(((celda.Y + celda.Height / 2) << 16) | (celda.X + celda.Width / 2));
                WndProc.Invoke(plantilla, new object[] { Message.Create(plantilla.Handle, 0x201, new IntPtr(1), punto) });
                WndProc.Invoke(plantilla, new object[] { Message.Create(plantilla.Handle, 0x202, IntPtr.Zero, punto) });
                for (int i = 0; i < linea.Length; i++)
                {
                    Tecla(forma, 0x100, linea[i][0]);
                    Tecla(forma, 0x102, linea[i][0]);
                    // A cell that takes no entry opens no editor: what is typed in it goes nowhere.
                    if (plantilla.EditingControl == null) continue;
                    plantilla.EditingControl.Text = linea[i];
                    Tecla(forma, 0x100, (int)(i < linea.Length - 1 ? Keys.Tab : Keys.Enter));
                    Application.DoEvents();
                }
            }
        }

        private static readonly MethodInfo WndProc = typeof(Control).GetMethod("WndProc", BindingFlags.NonPublic | BindingFlags.Instance);

        /// <summary>A key message (WM_KEYDOWN, WM_CHAR) to the form's control that holds the focus, if any.</summary>
        private static void Tecla(Form forma, int mensaje, int codigo)
        {
            Control foco = AvituallamientoFixture.Controles(forma).FirstOrDefault(c => c.Focused);
            if (foco == null) return;
            Message tecla = Message.Create(foco.Handle, mensaje, new IntPtr(codigo), IntPtr.Zero);
            if (!foco.PreProcessMessage(ref tecla)) WndProc.Invoke(foco, new object[] { tecla });
        }

        [Fact]
        public void FirmadoElNuevoEnLaMismaVentanaTomaLineasTecleadasYSeGuarda()
        {
            f.Entrar("agente");
            DocumentoAvituallamiento forma = Abrir();
            Encabezado(forma, "V-0231");
            Teclear(forma, new[] { new[] { "AGUA POTABLE", "200", "CAJA", "1500" } });
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick();
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick();
            Assert.Equal("Aprobado", Control<Control>(forma, "txtEstado").Text);

            Encabezado(forma, "V-0232");
            Teclear(forma, new[] { new[] { "AGUA POTABLE", "20", "CAJA", "150" }, new[] { "VIVERES SECOS", "35", "BULTO", "80" } });
            Assert.Equal(new[] { "AGUA POTABLE", "VIVERES SECOS" }, Material(forma).Rows.Cast<DataRow>().Select(r => (string)r["Descripcion"]));
            f.Vistos();
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick();
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos());
            ClsAduanaMultipleAvitualla[] guardado = f.Consultar(forma.gobjEJBDocumento.nid).documentoAduanaMultiple[0].aduanaMultipleAvitualla;
            Assert.Equal(new[] { "AGUA POTABLE", "VIVERES SECOS" }, guardado.Select(m => m.descripcion));
            Assert.Equal(new[] { "CAJA", "BULTO" }, guardado.Select(m => m.tipo_de_embalaje));
            forma.Close();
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
