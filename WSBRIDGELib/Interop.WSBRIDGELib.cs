/*
 * Declares the managed interop surface for a COM bridge control. Calls into the control go through
 * the dual interface and the coclass, whose methods have no managed body. Events come back out
 * through a dispatch-only source interface. The sink helper implements that source interface and
 * passes each DataArrival call on to a single stored delegate.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace WSBRIDGELib
{
    /// <summary>
    /// Dual and dispatchable, so callers can bind either through the vtable or through IDispatch.
    /// DispIds 3 to 5 must match the COM object's dispatch IDs.
    /// </summary>
    [ComImport, Guid("D4DC0A10-3828-4B36-A91B-A839EA27C279"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IwsBridgeCtl
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        short Start();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        void Stop();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        short ReplyData([In] short index, [In, MarshalAs(UnmanagedType.BStr)] string data);
    }

    /// <summary>
    /// Dispatch-only source interface, so the control invokes DataArrival on a sink by DispId 1.
    /// </summary>
    [ComImport, Guid("44735BF5-7E80-468D-9F2D-CCEE5882757F"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _IwsBridgeCtlEvents
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void DataArrival([In] short index, [In] int lengthTotal, [In, MarshalAs(UnmanagedType.BStr)] string data);
    }

    [ComVisible(false)]
    public delegate void _IwsBridgeCtlEvents_DataArrivalEventHandler([In] short index, [In] int lengthTotal, [In, MarshalAs(UnmanagedType.BStr)] string data);

    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _IwsBridgeCtlEvents_SinkHelper : _IwsBridgeCtlEvents
    {
        /// <summary>
        /// While this is null, DataArrival returns without doing anything, so events that arrive
        /// before a handler is assigned are dropped.
        /// </summary>
        public _IwsBridgeCtlEvents_DataArrivalEventHandler m_DataArrivalDelegate = null;
        /// <summary>
        /// Set to zero here and in the constructor; the shown code never reads it.
        /// </summary>
        public int m_dwCookie = 0;

        public void DataArrival(short index, int lengthTotal, string data)
        {
            if (m_DataArrivalDelegate != null)
            {
                m_DataArrivalDelegate(index, lengthTotal, data);
                return;
            }
        }

        /// <summary>
        /// Internal, so only code in this assembly can create a sink.
        /// </summary>
        internal _IwsBridgeCtlEvents_SinkHelper()
        {
            m_dwCookie = 0;
            m_DataArrivalDelegate = null;
        }
    }

    [ComImport, Guid("4951FC68-AB6E-483A-AE51-62ABD5D190EB"), TypeLibType(TypeLibTypeFlags.FCanCreate), ComSourceInterfaces("WSBRIDGELib._IwsBridgeCtlEvents\0\0"), ClassInterface(ClassInterfaceType.None)]
    public partial class wsBridgeCtlClass : IwsBridgeCtl, wsBridgeCtl, _IwsBridgeCtlEvents_Event
    {
        /// <summary>
        /// Extern with InternalCall means the runtime forwards each call to the underlying COM
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern short Start();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void Stop();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern short ReplyData([In] short index, [In, MarshalAs(UnmanagedType.BStr)] string data);
    }
}
