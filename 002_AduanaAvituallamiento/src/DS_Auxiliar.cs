namespace AduanaAvituallamiento {
  using System;
  using System.Data;

  /// <summary>
  /// The screen's own data: the unit/packaging catalog TIPO_UNIDADES (read from catalogos\TIPO_UNIDADES.xml,
  /// as ConsultaCatalogos writes it) that cmbUnidades and cmbEmbalaje list, the material list of
  /// gridRelacionEquipo ("Relación Material") and the tables the designer's binding sources point at
  /// (RelacionVehiculos, RelacionHerramientas, EMBALAJES).
  /// </summary>
  [System.ComponentModel.DesignerCategory("code")]
  public partial class DS_Auxiliar : DataSet {

    public DS_Auxiliar() {
      this.DataSetName = "DS_Auxiliar";
      this.Tables.Add(new TIPO_UNIDADESDataTable());
      this.Tables.Add(new RelacionAvituallamientoDataTable());
      this.Tables.Add(Tabla("RelacionVehiculos", "PLACA", "MARCA", "MODELO", "SERIE", "TONELADAS"));
      this.Tables.Add(Tabla("RelacionHerramientas"));
      this.Tables.Add(Tabla("EMBALAJES", "EMBALAJE", "DESC_EMBALAJE"));
    }

    public TIPO_UNIDADESDataTable TIPO_UNIDADES {
      get { return (TIPO_UNIDADESDataTable)this.Tables["TIPO_UNIDADES"]; }
    }

    public RelacionAvituallamientoDataTable RelacionAvituallamiento {
      get { return (RelacionAvituallamientoDataTable)this.Tables["RelacionAvituallamiento"]; }
    }

    private static DataTable Tabla(string nombre, params string[] columnas) {
      DataTable tabla = new DataTable(nombre);
      foreach (string columna in columnas) tabla.Columns.Add(columna, typeof(string));
      return tabla;
    }

    /// <summary>Units and packagings: NID is the value the grid's Embalaje column holds, DESCRIPCION its name.</summary>
    public class TIPO_UNIDADESDataTable : DataTable {
      public TIPO_UNIDADESDataTable() : base("TIPO_UNIDADES") {
        foreach (string columna in new string[] { "NID", "DESCRIPCION", "CBAJA" }) this.Columns.Add(columna, typeof(string));
      }
    }

    /// <summary>The material taken aboard: one row a ClsAduanaMultipleAvitualla.</summary>
    public class RelacionAvituallamientoDataTable : DataTable {
      public RelacionAvituallamientoDataTable() : base("RelacionAvituallamiento") {
        this.Columns.Add("Descripcion", typeof(string));
        this.Columns.Add("Cantidad", typeof(int));
        this.Columns.Add("Embalaje", typeof(string));
        this.Columns.Add("Costo", typeof(double));
        this.Columns.Add("nombreEmbalaje", typeof(string));
      }

      public DataRow AddRelacionAvituallamientoRow(string Descripcion, object Cantidad, string Embalaje, object Costo, string nombreEmbalaje) {
        return this.Rows.Add(Descripcion, Cantidad, Embalaje, Costo, nombreEmbalaje);
      }
    }
  }
}
