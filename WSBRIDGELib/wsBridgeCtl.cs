/*
 * Declares the COM interop types for the bridge control, joining its method interface with an
 * event interface for DataArrival.
 */
using System.Runtime.InteropServices;

namespace WSBRIDGELib
{
    [ComImport, Guid("D4DC0A10-3828-4B36-A91B-A839EA27C279"), CoClass(typeof(wsBridgeCtlClass))]
    public interface wsBridgeCtl : IwsBridgeCtl, _IwsBridgeCtlEvents_Event
    {
    }

    /// <summary>
    /// ComEventInterface names the provider class that turns each DataArrival add or remove into a
    /// connection point Advise or Unadvise.
    /// </summary>
    [ComEventInterface(typeof(_IwsBridgeCtlEvents), typeof(_IwsBridgeCtlEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
    public interface _IwsBridgeCtlEvents_Event
    {
        event _IwsBridgeCtlEvents_DataArrivalEventHandler DataArrival;
    }

    public partial class wsBridgeCtlClass
    {
        public virtual extern event _IwsBridgeCtlEvents_DataArrivalEventHandler DataArrival;
    }
}
