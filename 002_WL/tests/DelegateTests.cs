/*
 * Checks that each wrapper's delegate, cast to its Trans handler type and invoked, hands the bound
 * procedure one array holding sender then event arguments.
 */
using VELRELIA;
using WL;
using Xunit;

public class DelegateTests
{
    [Fact]
    public void ErreurTransHandlerForwardsSenderAndArgsInOrder()
    {
        object[] received = null;
        var wrapper = new CWLDelegate_void_Trans_ErreurTransHandler_object_VELRELIA_ErreurTransEventArgs { Procedure = values => received = values };
        var sender = new object();
        var e = new ErreurTransEventArgs();

        ((Trans.ErreurTransHandler)wrapper.GetDelegate())(sender, e);

        // Assert.Equal compares the arrays element by element, so a swapped order or an extra
        // value fails; neither type overrides Equals, so matching is by reference.
        Assert.Equal(new object[] { sender, e }, received);
    }

    [Fact]
    public void TransHandlerForwardsSenderAndArgsInOrder()
    {
        object[] received = null;
        var wrapper = new CWLDelegate_void_Trans_TransHandler_object_VELRELIA_DriverPIC_TransEventArgs { Procedure = values => received = values };
        var sender = new object();
        var e = new VELRELIA.DriverPIC.TransEventArgs();

        ((Trans.TransHandler)wrapper.GetDelegate())(sender, e);

        Assert.Equal(new object[] { sender, e }, received);
    }
}
