namespace Infragistics.UltraGauge.Resources
{
	using System;
	using System.Collections;
	using System.ComponentModel;
	using System.Reflection;

	/// <summary>
	/// Base class for collections of <see cref="GaugeCollectionObject"/> items.
	/// </summary>
	[TypeConverter(typeof(TypeConverter))]
	public abstract class GaugeCollectionBase : GaugeAppearanceObject, IList, ICollection, IEnumerable, ICloneable
	{
		/// <summary>
		/// Holds GaugeCollectionObject items only through the typed add and insert paths; the IList
		/// indexer setter stores any object.
		/// </summary>
		private ArrayList _List = new ArrayList();

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		protected GaugeCollectionBase(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns the first item with the specified key, or null if there is none.
		/// </summary>
		protected virtual GaugeCollectionObject FromKey(string key)
		{
			// Casts every item, so a non-GaugeCollectionObject put in through the IList indexer
			// throws here; a null key matches items whose Key is null.
			foreach (GaugeCollectionObject item in (IEnumerable)this)
			{
				if (item.Key == key)
					return item;
			}
			return null;
		}

		/// <summary>
		/// Reverses the order of the items.
		/// </summary>
		public virtual void Reverse()
		{
			// Does not call Invalidate, unlike Remove, Clear and RemoveAt.
			this.List.Reverse();
		}

		/// <summary>
		/// Copies the items to an array of the specified type.
		/// </summary>
		public virtual object ToArray(Type type)
		{
			return this.List.ToArray(type);
		}

		/// <summary>
		/// Returns the position of the specified item.
		/// </summary>
		public int IndexOf(GaugeCollectionObject obj)
		{
			return this.List.IndexOf(obj);
		}

		/// <summary>
		/// Removes the specified item.
		/// </summary>
		protected void Remove(GaugeCollectionObject obj)
		{
			// Removing an item not in the list, or null, does nothing but still invalidates.
			this.List.Remove(obj);
			this.Invalidate();
		}

		/// <summary>
		/// Adds an item and associates it with the gauge component of this collection.
		/// </summary>
		protected virtual int AddItem(GaugeCollectionObject obj)
		{
			// Null items are ignored and reported as -1 instead of being stored.
			if (obj != null)
			{
				int index = this.List.Add(obj);
				if (this.GaugeComponent != null)
					obj.SetComponent(this.GaugeComponent);
				this.Invalidate();
				return index;
			}
			return -1;
		}

		/// <summary>
		/// Adds a range of items.
		/// </summary>
		protected virtual void AddItems(GaugeCollectionObject[] objs)
		{
			if (objs == null)
				return;

			// Null entries in the array are skipped by AddItem.
			foreach (GaugeCollectionObject obj in objs)
				this.AddItem(obj);
		}

		/// <summary>
		/// The list holding the items.
		/// </summary>
		protected virtual ArrayList List
		{
			get
			{
				return this._List;
			}
		}

		/// <summary>
		/// Returns the number of items.
		/// </summary>
		[Browsable(false)]
		public virtual int Count
		{
			get
			{
				return this.List.Count;
			}
		}

		bool ICollection.IsSynchronized
		{
			get
			{
				return this.List.IsSynchronized;
			}
		}

		object ICollection.SyncRoot
		{
			get
			{
				return this.List.SyncRoot;
			}
		}

		IEnumerator IEnumerable.GetEnumerator()
		{
			return this.List.GetEnumerator();
		}

		int IList.Add(object item)
		{
			// A non-GaugeCollectionObject turns into null via as and is dropped with -1.
			return this.AddItem(item as GaugeCollectionObject);
		}

		/// <summary>
		/// Removes all items.
		/// </summary>
		public virtual void Clear()
		{
			this.List.Clear();
			this.Invalidate();
		}

		/// <summary>
		/// Returns a Boolean indicating whether the specified item is in the collection.
		/// </summary>
		public bool Contains(GaugeCollectionObject obj)
		{
			return this.List.Contains(obj);
		}

		bool IList.Contains(object item)
		{
			return this.Contains(item as GaugeCollectionObject);
		}

		int IList.IndexOf(object item)
		{
			return this.IndexOf(item as GaugeCollectionObject);
		}

		object IList.this[int index]
		{
			get
			{
				return this.List[index];
			}
			set
			{
				// Stores the value as is: no type check, no SetComponent and no Invalidate, unlike
				// SetItem.
				this.List[index] = value;
			}
		}

		bool IList.IsFixedSize
		{
			get
			{
				return this.List.IsFixedSize;
			}
		}

		bool IList.IsReadOnly
		{
			get
			{
				return this.List.IsReadOnly;
			}
		}

		/// <summary>
		/// Copies the items to an array, starting at the specified index.
		/// </summary>
		public virtual void CopyTo(Array array, int index)
		{
			this.List.CopyTo(array, index);
		}

		void IList.Insert(int index, object value)
		{
			// Items of other types become null and are silently not inserted.
			this.InsertItem(index, value as GaugeCollectionObject);
		}

		void IList.Remove(object item)
		{
			this.Remove(item as GaugeCollectionObject);
		}

		/// <summary>
		/// Removes the item at the specified position.
		/// </summary>
		public virtual void RemoveAt(int index)
		{
			this.List.RemoveAt(index);
			this.Invalidate();
		}

		/// <summary>
		/// Inserts an item at the specified position.
		/// </summary>
		protected virtual void InsertItem(int index, GaugeCollectionObject obj)
		{
			if (obj != null)
			{
				this.List.Insert(index, obj);
				// Unlike AddItem, this passes the collection's component even when it is null,
				// clearing the item's owner.
				obj.SetComponent(this.GaugeComponent);
				this.Invalidate();
			}
		}

		/// <summary>
		/// Returns the item at the specified position.
		/// </summary>
		protected virtual GaugeCollectionObject GetItem(int index)
		{
			// Returns null rather than throwing when the slot holds an object of another type.
			return this.List[index] as GaugeCollectionObject;
		}

		/// <summary>
		/// Replaces the item at the specified position.
		/// </summary>
		protected virtual void SetItem(int index, GaugeCollectionObject obj)
		{
			// Null is ignored, so this setter cannot clear a slot.
			if (obj != null)
			{
				this.List[index] = obj;
				obj.SetComponent(this.GaugeComponent);
				this.Invalidate();
			}
		}

		object ICloneable.Clone()
		{
			return this.Clone();
		}

		/// <summary>
		/// Creates a copy of this collection holding copies of its items.
		/// </summary>
		public virtual GaugeCollectionBase Clone()
		{
			// Needs a public constructor taking IGaugeComponent on the concrete type; otherwise
			// Clone returns null.
			ConstructorInfo constructor = this.GetType().GetConstructor(new Type[] { typeof(IGaugeComponent) });
			if (constructor != null)
			{
				GaugeCollectionBase clone = constructor.Invoke(new object[] { this.GaugeComponent }) as GaugeCollectionBase;
				if (clone != null)
				{
					// Items are deep copied through OnClone and re-owned by the clone's component;
					// null slots are skipped.
					for (int i = 0; i < this.Count; i++)
					{
						GaugeCollectionObject item = this.GetItem(i);
						if (item != null)
							clone.AddItem(item.OnClone());
					}
					return clone;
				}
			}
			return null;
		}

		/// <summary>
		/// Sets the gauge component of this collection and of all its items.
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		public override void SetComponent(IGaugeComponent gaugeComponent)
		{
			base.SetComponent(gaugeComponent);
			// Pushes the new component down so every item invalidates the same owner as the
			// collection.
			foreach (object item in (IEnumerable)this)
			{
				GaugeAppearanceObject appearance = item as GaugeAppearanceObject;
				if (appearance != null)
					appearance.SetComponent(gaugeComponent);
			}
		}

		public override string ToString()
		{
			// Example: 1 gives "1 Item", while 0 and 2 give "0 Items" and "2 Items".
			if (this.Count == 1)
				return this.Count + " Item";
			return this.Count + " Items";
		}
	}
}
