/*
 * Defines an exception carrying a message and, optionally, the underlying exception that caused
 * it.
 */
using System;

namespace Com.Advantage.Security.Cert
{
    public class CertificateManagerException : Exception
    {
        public CertificateManagerException(String msg) : base(msg) { }
        public CertificateManagerException(String msg, Exception error) : base(msg, error) { }
    }
}
