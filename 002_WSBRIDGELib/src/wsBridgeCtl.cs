using System.Runtime.InteropServices;

namespace WSBRIDGELib
{
    [ComImport, Guid("D4DC0A10-3828-4B36-A91B-A839EA27C279"), CoClass(typeof(wsBridgeCtlClass))]
    public interface wsBridgeCtl : IwsBridgeCtl, _IwsBridgeCtlEvents_Event
    {
    }

    [ComEventInterface(typeof(_IwsBridgeCtlEvents), typeof(_IwsBridgeCtlEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
    public interface _IwsBridgeCtlEvents_Event
    {
        event _IwsBridgeCtlEvents_DataArrivalEventHandler DataArrival;
    }

    public partial class wsBridgeCtlClass
    {
        public virtual extern event _IwsBridgeCtlEvents_DataArrivalEventHandler DataArrival;
    }

    internal sealed partial class _IwsBridgeCtlEvents_EventProvider
    {
        // Detaches every sink still advised and lets go of the connection point.
        public void Finalize()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    foreach (_IwsBridgeCtlEvents_SinkHelper tmpSink in m_aEventSinkHelpers)
                    {
                        m_ConnectionPoint.Unadvise(tmpSink.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            catch (System.Exception)
            {
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
