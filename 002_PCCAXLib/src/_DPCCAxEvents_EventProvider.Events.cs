namespace PCCAXLib
{
	/// <summary>
	/// The rest of the event provider: the _DPCCAxEvents_Event accessors that its add_ and remove_
	/// methods serve, and the release of every sink when it is disposed or finalized.
	/// </summary>
	internal sealed partial class _DPCCAxEvents_EventProvider
	{
		event _DPCCAxEvents_pcxCommEventEventHandler _DPCCAxEvents_Event.pcxCommEvent
		{
			add { this.add_pcxCommEvent(value); }
			remove { this.remove_pcxCommEvent(value); }
		}
		
		event _DPCCAxEvents_pcxReceiveResponseEventEventHandler _DPCCAxEvents_Event.pcxReceiveResponseEvent
		{
			add { this.add_pcxReceiveResponseEvent(value); }
			remove { this.remove_pcxReceiveResponseEvent(value); }
		}
		
		event _DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler _DPCCAxEvents_Event.pcxReceiveBinaryReportEvent
		{
			add { this.add_pcxReceiveBinaryReportEvent(value); }
			remove { this.remove_pcxReceiveBinaryReportEvent(value); }
		}
		
		event _DPCCAxEvents_pcxReceiveDataBCCEventEventHandler _DPCCAxEvents_Event.pcxReceiveDataBCCEvent
		{
			add { this.add_pcxReceiveDataBCCEvent(value); }
			remove { this.remove_pcxReceiveDataBCCEvent(value); }
		}
		
		event _DPCCAxEvents_pcxReceiveDataHFEventEventHandler _DPCCAxEvents_Event.pcxReceiveDataHFEvent
		{
			add { this.add_pcxReceiveDataHFEvent(value); }
			remove { this.remove_pcxReceiveDataHFEvent(value); }
		}
		
		~_DPCCAxEvents_EventProvider()
		{
			// An exception must not leave a finalizer, so a failed release is dropped here.
			try
			{
				this.ReleaseEventSinks();
			}
			catch (System.Exception)
			{
			}
		}
		
		private void ReleaseEventSinks()
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_ConnectionPoint != null))
				{
					foreach (_DPCCAxEvents_SinkHelper tempSinkHelper in m_aEventSinkHelpers)
					{
						m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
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
		}
	}
}
