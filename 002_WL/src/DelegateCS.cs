    using System;
    using WLangage.Runtime;
    using WLangage.Runtime.Aspect;
    using WLangage.Runtime.DataBase;

namespace WL
{
    public class CWLDelegate_void_Trans_ErreurTransHandler_object_VELRELIA_ErreurTransEventArgs : WLangage.Runtime.Delegate
    {
            private void fWLDelegate(System.Object p0, VELRELIA.ErreurTransEventArgs p1)
            {
                using (WLangage.Runtime.Parameters parameters = this.CreateParameters ())
                {
                    parameters.AddParameter (p0);
                    parameters.AddParameter (p1);
                    this.Execute (parameters, null);
                }
            }
            public override System.Object GetDelegate()
            {
                System.Delegate delegateReturn = new VELRELIA.Trans.ErreurTransHandler (fWLDelegate);
                return delegateReturn;
            }
    }
}
namespace WL
{
    public class CWLDelegate_void_Trans_TransHandler_object_VELRELIA_DriverPIC_TransEventArgs : WLangage.Runtime.Delegate
    {
            private void fWLDelegate(System.Object p0, VELRELIA.DriverPIC.TransEventArgs p1)
            {
                using (WLangage.Runtime.Parameters parameters = this.CreateParameters ())
                {
                    parameters.AddParameter (p0);
                    parameters.AddParameter (p1);
                    this.Execute (parameters, null);
                }
            }
            public override System.Object GetDelegate()
            {
                System.Delegate delegateReturn = new VELRELIA.Trans.TransHandler (fWLDelegate);
                return delegateReturn;
            }
    }
}
