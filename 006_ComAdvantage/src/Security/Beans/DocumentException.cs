using System;

namespace Com.Advantage.Security.Beans
{
    /// <summary>
    /// This exception is thrown when some type of error is had with the DocuSign Documents.
    /// </summary>
    public class DocumentException : Exception
    {

        public DocumentException(string msg) : base (msg)
        {
        }
        
        /// <summary>
        /// Keeps thr as InnerException, so the underlying failure and its stack trace stay
        /// available.
        /// </summary>
        public DocumentException(string msg, Exception thr) : base(msg, thr)
        {
        }

    }

}
