/*
 * Attribute that keeps the PersistenceMode given to its constructor and exposes it read-only
 * through Mode; AttributeUsage lets it be applied to any target.
 */
#region Using directives

using System;

#endregion Using directives

namespace Infragistics.Win.UltraWinGauge
{
    #region PersistenceModeAttribute

    [AttributeUsage(AttributeTargets.All)]
    internal sealed class PersistenceModeAttribute : Attribute
    {
        #region Private Members

        /// <summary>
        /// Assigned only in the constructor and has no setter, so an instance's mode never changes.
        /// </summary>
        private PersistenceMode _Mode;

        #endregion Private Members

        #region Constructor

        public PersistenceModeAttribute(PersistenceMode mode)
        {
            this._Mode = mode;
        }

        #endregion Constructor

        #region Properties

        public PersistenceMode Mode
        {
            get
            {
                return this._Mode;
            }
        }

        #endregion Properties
    }

    #endregion PersistenceModeAttribute
}
