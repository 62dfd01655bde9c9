/*
 * Delegate types that managed code can attach as handlers for part program events arriving through
 * COM interop; ComVisible(false) keeps the delegates themselves hidden from COM.
 */
namespace PCDLRN {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The handler returns its value through the out parameter pval, while index is marked as input
    /// only.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnReadCncVarEventHandler([System.Runtime.InteropServices.In()] int index, out double pval);
    
    /// <summary>
    /// The three strings are marshalled as COM BSTRs.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnToolOffsetEventHandler(double dd, double dl, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string file, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string progname, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string toolNumber);
    
    /// <summary>
    /// Six doubles come first, then three BSTR strings.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnWorkOffsetEventHandler(double dX, double dY, double dZ, double rx, double ry, double rz, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string file, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string progname, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string gcode);
    
    /// <summary>
    /// Both arguments are inputs, and nothing is returned.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnWriteCncVarEventHandler(int index, double val);
}
