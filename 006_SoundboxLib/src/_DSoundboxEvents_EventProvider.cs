/*
 * Finds the connection point for the _DSoundboxEvents interface on a COM object and detaches its
 * event sinks on disposal. The constructor only stores the container, so the connection point and
 * the sink list stay null until Init runs.
 */
namespace SoundboxLib
{
    using System;
    using System.Collections;
    using System.Runtime.InteropServices.ComTypes;
    
    internal sealed partial class _DSoundboxEvents_EventProvider : _DSoundboxEvents_Event, IDisposable
    {
        private IConnectionPointContainer m_ConnectionPointContainer;
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;
        
        private void Init()
        {
            IConnectionPoint pConnPoint = null;
            // The interface's GUID selects which connection point the container returns.
            System.Guid _uuid = typeof(_DSoundboxEvents).GUID;
            m_ConnectionPointContainer.FindConnectionPoint(ref _uuid, out pConnPoint);
            m_ConnectionPoint = pConnPoint;
            m_aEventSinkHelpers = new ArrayList();
        }
        
        public _DSoundboxEvents_EventProvider(object pContainer)
        {
            // The cast throws InvalidCastException if the object does not implement
            // IConnectionPointContainer.
            m_ConnectionPointContainer = ((IConnectionPointContainer)(pContainer));
        }
        
        public void Dispose()
        {
            // Each advised sink is unadvised by its cookie, then the connection point is released.
            if (m_ConnectionPoint != null)
            {
                foreach (_DSoundboxEvents_SinkHelper sink in m_aEventSinkHelpers)
                {
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                }
                m_aEventSinkHelpers = null;
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                // Nulling the field makes any later Dispose call skip the teardown.
                m_ConnectionPoint = null;
            }
            GC.SuppressFinalize(this);
        }
    }
}
