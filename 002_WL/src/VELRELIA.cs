/*
 * Declares the two sender-plus-arguments handler delegate types nested in Trans, and the empty
 * EventArgs classes they carry.
 */
using System;

namespace VELRELIA
{
    public class Trans
    {
        public delegate void ErreurTransHandler(object sender, ErreurTransEventArgs e);
        public delegate void TransHandler(object sender, DriverPIC.TransEventArgs e);
    }

    public class ErreurTransEventArgs : EventArgs
    {
    }
}

namespace VELRELIA.DriverPIC
{
    public class TransEventArgs : EventArgs
    {
    }
}
