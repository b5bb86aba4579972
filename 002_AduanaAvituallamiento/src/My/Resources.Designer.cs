namespace AduanaAvituallamiento.My.Resources {

  /// <summary>The project's images (Resources.resx): the search buttons of the vessel and entry-document lookups.</summary>
  [System.Diagnostics.DebuggerNonUserCode()]
  internal static class Resources {

    private static System.Resources.ResourceManager resourceMan;

    private static System.Globalization.CultureInfo resourceCulture;

    internal static System.Resources.ResourceManager ResourceManager {
      get {
        if (object.ReferenceEquals(resourceMan, null)) {
          resourceMan = new System.Resources.ResourceManager("AduanaAvituallamiento.My.Resources", typeof(Resources).Assembly);
        }
        return resourceMan;
      }
    }

    internal static System.Drawing.Bitmap Buscar32 {
      get { return (System.Drawing.Bitmap)ResourceManager.GetObject("Buscar32", resourceCulture); }
    }
  }
}
