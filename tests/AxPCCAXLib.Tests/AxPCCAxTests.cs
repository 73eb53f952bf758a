namespace AxPCCAXLib.Tests
{
    using System.Windows.Forms;
    using Xunit;

    public class AxPCCAxTests
    {
        /// <summary>
        /// Before the control exists every member throws InvalidActiveXStateException, naming the
        /// member and the kind of access, instead of a NullReferenceException.
        /// </summary>
        [Fact]
        public void MembersThrowInvalidActiveXStateBeforeTheControlExists()
        {
            AxPCCAx control = new AxPCCAx();
            Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.PortNo);
            Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.PortNo = 2);
            Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.pcxOpenPort());
            Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.pcxCharAscHConv(0, "A"));
            Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.pcxResPropertyClear());
        }
    }
}
