namespace isAnalogLibrary
{
    /// <summary>
    /// The provider's other part: its events for IiLabelXEvents_Event, each passed to the add and
    /// remove methods in Interop.isAnalogLibrary.cs, and the clean-up that Dispose runs.
    /// </summary>
    internal sealed partial class IiLabelXEvents_EventProvider
    {
        event IiLabelXEvents_OnClickEventHandler IiLabelXEvents_Event.OnClick { add { add_OnClick(value); } remove { remove_OnClick(value); } }
        event IiLabelXEvents_OnDblClickEventHandler IiLabelXEvents_Event.OnDblClick { add { add_OnDblClick(value); } remove { remove_OnDblClick(value); } }
        event IiLabelXEvents_OnMouseDownEventHandler IiLabelXEvents_Event.OnMouseDown { add { add_OnMouseDown(value); } remove { remove_OnMouseDown(value); } }
        event IiLabelXEvents_OnMouseMoveEventHandler IiLabelXEvents_Event.OnMouseMove { add { add_OnMouseMove(value); } remove { remove_OnMouseMove(value); } }
        event IiLabelXEvents_OnMouseUpEventHandler IiLabelXEvents_Event.OnMouseUp { add { add_OnMouseUp(value); } remove { remove_OnMouseUp(value); } }
        event IiLabelXEvents_OnNewOPCDataEventHandler IiLabelXEvents_Event.OnNewOPCData { add { add_OnNewOPCData(value); } remove { remove_OnNewOPCData(value); } }
        event IiLabelXEvents_OnBeforeNewOPCDataEventHandler IiLabelXEvents_Event.OnBeforeNewOPCData { add { add_OnBeforeNewOPCData(value); } remove { remove_OnBeforeNewOPCData(value); } }
        event IiLabelXEvents_OnKeyPressEventHandler IiLabelXEvents_Event.OnKeyPress { add { add_OnKeyPress(value); } remove { remove_OnKeyPress(value); } }
        event IiLabelXEvents_OnKeyDownEventHandler IiLabelXEvents_Event.OnKeyDown { add { add_OnKeyDown(value); } remove { remove_OnKeyDown(value); } }
        event IiLabelXEvents_OnKeyUpEventHandler IiLabelXEvents_Event.OnKeyUp { add { add_OnKeyUp(value); } remove { remove_OnKeyUp(value); } }

        /// <summary>
        /// Unadvises every sink helper still advised and releases the connection point. As
        /// finalizer work it lets no exception out.
        /// </summary>
        private void Finalize()
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                if (m_ConnectionPoint != null)
                {
                    int cnt = m_aEventSinkHelpers.Count;

                    for (int i = 0; i < cnt; i++)
                    {
                        IiLabelXEvents_SinkHelper pSinkHelper = (IiLabelXEvents_SinkHelper)m_aEventSinkHelpers[i];
                        m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);
                    }

                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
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
