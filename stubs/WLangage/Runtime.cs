// Stand-in for the WLangage runtime, the host program that loads the WL delegate wrappers.
// It is not the real runtime: it holds only what 002_WL/src/DelegateCS.cs calls, so that the
// wrappers build and run. The host binds a procedure to a wrapper through Delegate.Procedure;
// Execute calls that procedure with the values added to the parameters, in order.
using System;
using System.Collections.Generic;
using System.Linq;

namespace WLangage.Runtime
{
    public sealed class Parameters : IDisposable
    {
        private readonly List<object> values = new List<object>();

        public IReadOnlyList<object> Values => values;

        public void AddParameter(object value) => values.Add(value);

        public void Dispose() => values.Clear();
    }

    public abstract class Delegate
    {
        public Action<object[]> Procedure { get; set; }

        protected Parameters CreateParameters() => new Parameters();

        protected object Execute(Parameters parameters, object context)
        {
            Procedure(parameters.Values.ToArray());
            return null;
        }

        public abstract object GetDelegate();
    }
}

namespace WLangage.Runtime.Aspect
{
}

namespace WLangage.Runtime.DataBase
{
}
