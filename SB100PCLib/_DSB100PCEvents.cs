/*
 * Declares the IDispatch event interface that a COM object calls back through, and a .NET delegate
 * with the same three parameters for handling those callbacks.
 */
namespace SB100PCLib {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    [ComImport()]
    [Guid("00915739-7D66-4F18-91BF-A0BB0CB7BC4D")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _DSB100PCEvents {
        
        /// <summary>
        /// The event arrives through IDispatch with dispatch ID 1, so that ID, not the method name,
        /// must match the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void OnReceiveEvent(int M_No, int evType, int evData);
    }

    [ComVisible(false)]
    public delegate void _DSB100PCEvents_OnReceiveEventEventHandler(int M_No, 
                int evType, int evData);
}
