using System.Collections;

namespace Com.Advantage.Security.Beans
{
    /// <summary> Representation of a class with possible signers, timestamps and errormessages.</summary>
    public class XmlDocument
    {
        private System.Collections.ArrayList signers = null;
        private System.Collections.ArrayList timestamps = null;
        private System.Collections.ArrayList messages = null;

        /// <summary> Construct class.</summary>
        public XmlDocument()
        {
            signers = new System.Collections.ArrayList(0);
            timestamps = new System.Collections.ArrayList(0);
            messages = new System.Collections.ArrayList(0);
        }
    }
}
