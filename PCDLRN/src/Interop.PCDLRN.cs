/*
 * Declares COM interop contracts so .NET code can call an external application's automation
 * objects through dual interfaces bound by GUID and dispatch ID, with enums exchanged as arguments
 * and results.
 */
namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Security;

    [ComImport, Guid("BA8B88DE-8F0B-4BC7-8A68-2DA9FCA79C40"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IOptimizePath
    {
        /// <summary>
        /// The dispatch ID must match the server's type library, since calls made through IDispatch
        /// are routed by this number.
        /// </summary>
        [DispId(15)]
        bool CreateOptimizePath();
    }

    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("CF83D545-575C-41F5-A663-DB7EFD5C942C")]
    public interface IPCDMessageBox
    {
        [DispId(2)]
        bool HasButton(ENUM_BUTTON_TYPE ButtonType);
        [DispId(3)]
        ENUM_PRESS_BUTTON_RESULTS PressButton(ENUM_BUTTON_TYPE ButtonType);
        [DispId(9)]
        ENUM_PRESS_BUTTON_RESULTS PressShutDownButton();
        [DispId(10)]
        bool BringToZPosition(BringToZPositionMode zPositionMode);
    }

    [ComImport, DefaultMember("_Item"), Guid("B3996797-3DB3-461A-971D-33D817AED50F"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface IPages
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5)]
        Page Item(int Num);
        /// <summary>
        /// Dispatch ID 0 together with DefaultMember makes _Item the default member, so late-bound
        /// indexing on a pages object resolves here.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Page _Item(int Num);
    }

    /// <summary>
    /// Members take the implicit values 0, 1 and 2 and cross to COM as those integers, so
    /// reordering changes what the server receives.
    /// </summary>
    public enum ENUM_BUTTON_TYPE
    {
        Ok,
        Cancel,
        Yes
    }

    public enum ENUM_PRESS_BUTTON_RESULTS
    {
        Pressed,
        NotFound
    }

    public enum BringToZPositionMode
    {
        Top
    }

    public interface Page
    {
    }
}
