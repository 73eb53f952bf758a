/*
 * Handler signature for an event that carries one integer response value.
 */
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;
using System.Diagnostics.CodeAnalysis;

namespace PCCAXLib
{
    /// <summary>
    /// Excluded from COM type export, so COM clients don't see this delegate.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DPCCAxEvents_pcxReceiveResponseEventEventHandler(int lResponse);
}
