using Infragistics.UltraGauge.Resources;

namespace Infragistics.Win.UltraWinGauge
{
	/// <summary>
	/// The scene graph: the primitives of a render, drawn in collection order.
	/// </summary>
	public class PrimitiveCollection : GaugeCollectionBase
	{
		/// <summary>
		/// Creates an empty scene.
		/// </summary>
		public PrimitiveCollection() : this(null)
		{
		}

		/// <summary>
		/// Creates an empty scene for the given component.
		/// </summary>
		public PrimitiveCollection(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Adds a primitive at the end of the scene; a null primitive (such as a shadow that
		/// could not be made) is skipped and gives -1.
		/// </summary>
		public virtual int Add(Primitive primitive)
		{
			return this.AddItem(primitive);
		}

		/// <summary>
		/// Inserts a primitive just before another one, so it is drawn beneath it. If the other
		/// one is not in the scene, the primitive is added at the end.
		/// </summary>
		public virtual void InsertBefore(Primitive primitive, Primitive before)
		{
			int index = this.IndexOf(before);
			if (index < 0)
				this.AddItem(primitive);
			else
				this.InsertItem(index, primitive);
		}

		/// <summary>
		/// Returns or sets the primitive at the given position.
		/// </summary>
		public Primitive this[int index]
		{
			get { return this.GetItem(index) as Primitive; }
			set { this.SetItem(index, value); }
		}
	}
}
