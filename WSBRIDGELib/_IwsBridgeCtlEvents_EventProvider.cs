/*
 * Connects .NET handlers of the DataArrival event to a COM object's connection point. The
 * constructor keeps the object as a connection point container, and the first handler added looks
 * up the connection point. Each added handler gets its own sink helper, which is advised on the
 * connection point and kept in a list with its cookie. Removing the last handler, or calling
 * Dispose, unadvises the sinks and releases the connection point, so a later add looks it up
 * again. Every add, remove and Dispose runs under a lock on this instance.
 */
namespace WSBRIDGELib
{
    using System.Security.Permissions;
    using System.Collections;
    using System.Runtime.InteropServices;

    internal sealed partial class _IwsBridgeCtlEvents_EventProvider : _IwsBridgeCtlEvents_Event, System.IDisposable
    {
        /// <summary>
        /// Set once by the constructor and used by Init each time the connection point has to be
        /// looked up.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds one sink helper per added handler, in the order they were added; it is null before
        /// the first add and after a release.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null until the first add and again after the last handler is removed or Dispose runs;
        /// add uses this null check to decide whether Init must run.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tempConnectionPoint = null;
            System.Guid tmpGuid;

            // Builds, from these 16 bytes, the interface id that FindConnectionPoint uses to
            // select the connection point.
            System.Byte[] tmpBytes = new System.Byte[16];
            tmpBytes[0] = 0xF5;
            tmpBytes[1] = 0x5B;
            tmpBytes[2] = 0x73;
            tmpBytes[3] = 0x44;
            tmpBytes[4] = 0x80;
            tmpBytes[5] = 0x7E;
            tmpBytes[6] = 0x8D;
            tmpBytes[7] = 0x46;
            tmpBytes[8] = 0x9F;
            tmpBytes[9] = 0x2D;
            tmpBytes[10] = 0xCC;
            tmpBytes[11] = 0xEE;
            tmpBytes[12] = 0x58;
            tmpBytes[13] = 0x82;
            tmpBytes[14] = 0x75;
            tmpBytes[15] = 0x7F;
            tmpGuid = new System.Guid(tmpBytes);

            m_ConnectionPointContainer.FindConnectionPoint(ref tmpGuid, out tempConnectionPoint);
            m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)tempConnectionPoint;
            // A fresh list is made on each Init, so handlers from before a release are not carried
            // over.
            m_aEventSinkHelpers = new ArrayList();

        }

        public event _IwsBridgeCtlEvents_DataArrivalEventHandler DataArrival
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if (m_ConnectionPoint == null)
                    {
                        Init();
                    }
                    
                    _IwsBridgeCtlEvents_SinkHelper tmpSinkHelper = new _IwsBridgeCtlEvents_SinkHelper();
                    int tmpCookie = 0;
                    // Advise returns a cookie, which is stored on the sink so that remove and
                    // Dispose can cancel this registration later.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
                    tmpSinkHelper.m_dwCookie = tmpCookie;
                    tmpSinkHelper.m_DataArrivalDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
                
            }
            remove
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    // A null list means no handler is registered, so removing one does nothing.
                    if (m_aEventSinkHelpers != null)
                    {
                        int tmpCount = m_aEventSinkHelpers.Count;
                        int tmpIndex = 0;
                        if (tmpIndex < tmpCount)
                        {
                            do
                            {
                                _IwsBridgeCtlEvents_SinkHelper tmpSink = (_IwsBridgeCtlEvents_SinkHelper)m_aEventSinkHelpers[tmpIndex];
                                // Delegate Equals matches on target and method, and only the first
                                // match is removed; a handler added twice needs two removes.
                                if (tmpSink.m_DataArrivalDelegate != null && tmpSink.m_DataArrivalDelegate.Equals(value))
                                {
                                    m_aEventSinkHelpers.RemoveAt(tmpIndex);
                                    m_ConnectionPoint.Unadvise(tmpSink.m_dwCookie);

                                    // tmpCount was read before RemoveAt, so a value of 1 means the
                                    // list is now empty and the connection point is released.
                                    if (tmpCount <= 1)
                                    {
                                        System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                        m_ConnectionPoint = null;
                                        m_aEventSinkHelpers = null;
                                    }
                                    break;
                                }
                                tmpIndex++;
                            } while (tmpIndex < tmpCount);
                        }
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        public _IwsBridgeCtlEvents_EventProvider(object container)
        {
            m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    // Only runs when a connection point is held, so Dispose does nothing if no
                    // handler was added or all were already removed.
                    int tmpCount = m_aEventSinkHelpers.Count;
                    for (int tmpIndex = 0; tmpIndex < tmpCount; tmpIndex++)
                    {
                        _IwsBridgeCtlEvents_SinkHelper tmpSink = (_IwsBridgeCtlEvents_SinkHelper)m_aEventSinkHelpers[tmpIndex];
                        m_ConnectionPoint.Unadvise(tmpSink.m_dwCookie);
                    }
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            System.GC.SuppressFinalize(this);
        }
    }

}
