    /*
     * Two adapters let .NET events from the Trans transport types call back into WLangage runtime
     * code; each GetDelegate hands out a typed handler bound to a private method, which packs the
     * event's sender and arguments into runtime parameters and runs the wrapped delegate.
     */
    using System;
    using WLangage.Runtime;
    using WLangage.Runtime.Aspect;
    using WLangage.Runtime.DataBase;

namespace WL
{
    public class CWLDelegate_void_Trans_ErreurTransHandler_object_VELRELIA_ErreurTransEventArgs : WLangage.Runtime.Delegate
    {
            private void fWLDelegate(System.Object sender, VELRELIA.ErreurTransEventArgs e)
            {
                // The using block disposes the parameter set once Execute returns or throws.
                using (WLangage.Runtime.Parameters parameters = this.CreateParameters ())
                {
                    // Sender is added before the event arguments, so the WLangage procedure
                    // receives them in that order.
                    parameters.AddParameter (sender);
                    parameters.AddParameter (e);
                    this.Execute (parameters, null);
                }
            }
            public override System.Object GetDelegate()
            {
                // Each call builds a new handler instance bound to this wrapper.
                return new VELRELIA.Trans.ErreurTransHandler (fWLDelegate);
            }
    }
}
namespace WL
{
    public class CWLDelegate_void_Trans_TransHandler_object_VELRELIA_DriverPIC_TransEventArgs : WLangage.Runtime.Delegate
    {
            private void fWLDelegate(System.Object sender, VELRELIA.DriverPIC.TransEventArgs e)
            {
                using (WLangage.Runtime.Parameters parameters = this.CreateParameters ())
                {
                    parameters.AddParameter (sender);
                    parameters.AddParameter (e);
                    // Execute is passed null as its second argument, the same as the error-handler
                    // adapter above.
                    this.Execute (parameters, null);
                }
            }
            public override System.Object GetDelegate()
            {
                return new VELRELIA.Trans.TransHandler (fWLDelegate);
            }
    }
}
