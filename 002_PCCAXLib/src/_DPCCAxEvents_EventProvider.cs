/*
 * Bridges .NET event subscriptions to a COM connection point. Each add_ method finds the
 * connection point through the container given to the constructor, but only when it is not already
 * set. It then creates a sink helper, registers it with Advise and stores the helper, its cookie
 * and the delegate in a shared list. Each remove_ method finds the first helper holding an equal
 * delegate for that event, drops it from the list and calls Unadvise with its cookie. When that
 * helper was the only one, the connection point is released and both fields are reset to null, so
 * the next add starts over with Init. Every add and remove method locks on the instance.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Collections;

namespace PCCAXLib
{
	internal sealed partial class _DPCCAxEvents_EventProvider : _DPCCAxEvents_Event, IDisposable
	{
		/// <summary>
		/// Set only by the constructor; Init queries it for the connection point, and nothing here
		/// releases it.
		/// </summary>
		private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Holds one helper per Advise call, each carrying its cookie and a single event delegate;
		/// null before the first add and again after the last remove.
		/// </summary>
		private System.Collections.ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Null means either not yet connected or fully torn down; the add methods test it to
		/// decide whether Init must run.
		/// </summary>
		private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
		
		/// <summary>
		/// Needs m_ConnectionPointContainer to be set first; looks up the connection point for the
		/// event interface identified by the GUID below and starts a fresh, empty helper list.
		/// </summary>
		private void Init()
		{
			IConnectionPoint tempConnectionPoint = null;
			Guid tempGuid = new Guid(new Byte[] {
				(byte)0xA2, (byte)0xA7, (byte)0x63, (byte)0x99, (byte)0xFE,
				(byte)0xE6, (byte)0xC1, (byte)0x45, (byte)0x80, (byte)0x78,
				(byte)0x8D, (byte)0x67, (byte)0xAB, (byte)0x25, (byte)0x1F,
				(byte)0x90
			});
			m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
			m_ConnectionPoint = ((IConnectionPoint)(tempConnectionPoint));
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		
		public void add_pcxCommEvent(_DPCCAxEvents_pcxCommEventEventHandler newEvent)
		{
			// Locking on this makes Init, Advise and the list update one step with respect to the
			// other add and remove methods.
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_ConnectionPoint == null))
				{
					this.Init();
				}
				// A new helper is made per subscription even for a handler already added, so
				// adding the same delegate twice gives two connections and each remove drops one
				// of them.
				_DPCCAxEvents_SinkHelper tempSinkHelper = new _DPCCAxEvents_SinkHelper();
				int tempCookie = new int();
				// If Advise throws, the helper is never added to the list and the finally block
				// still releases the lock.
				m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
				// The cookie is kept so that remove can Unadvise exactly this connection.
				tempSinkHelper.m_dwCookie = tempCookie;
				tempSinkHelper.m_pcxCommEventDelegate = newEvent;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		public void remove_pcxCommEvent(_DPCCAxEvents_pcxCommEventEventHandler eventToRemove)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				// Null when nothing was added or everything was removed; the remove then does
				// nothing, as it also does when no helper matches.
				if ((m_aEventSinkHelpers != null))
				{
					// Count is taken before removal, so a value of 1 means the helper about to be
					// removed is the last one.
					int intEventCounter = m_aEventSinkHelpers.Count;
					int intCounter;
					for (intCounter = 0; (intCounter < intEventCounter); intCounter = (intCounter + 1))
					{
						_DPCCAxEvents_SinkHelper tempSinkHelper = ((_DPCCAxEvents_SinkHelper)(m_aEventSinkHelpers[intCounter]));
						// Delegate equality compares target and method, so a different delegate
						// instance for the same method on the same object matches; helpers made
						// for other events have this field null and are skipped.
						if (((tempSinkHelper.m_pcxCommEventDelegate != null) 
									&& tempSinkHelper.m_pcxCommEventDelegate.Equals(eventToRemove)))
						{
							// Removing by index inside the loop is harmless because the loop
							// breaks right after, so the shifted entries are never visited.
							m_aEventSinkHelpers.RemoveAt(intCounter);
							m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
							if ((intEventCounter == 1))
							{
								// With no subscriptions left, the connection point is released;
								// nulling both fields makes the next add call Init again.
								System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Same steps as add_pcxCommEvent, but the delegate goes into the receive-response field of
		/// the helper.
		/// </summary>
		public void add_pcxReceiveResponseEvent(_DPCCAxEvents_pcxReceiveResponseEventEventHandler newEvent)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_ConnectionPoint == null))
				{
					this.Init();
				}
				_DPCCAxEvents_SinkHelper tempSinkHelper = new _DPCCAxEvents_SinkHelper();
				int tempCookie = new int();
				m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
				tempSinkHelper.m_dwCookie = tempCookie;
				tempSinkHelper.m_pcxReceiveResponseEventDelegate = newEvent;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Matches only helpers whose receive-response delegate is set, so a handler added for
		/// another event is never removed here.
		/// </summary>
		public void remove_pcxReceiveResponseEvent(_DPCCAxEvents_pcxReceiveResponseEventEventHandler eventToRemove)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_aEventSinkHelpers != null))
				{
					int intEventCounter = m_aEventSinkHelpers.Count;
					int intCounter;
					for (intCounter = 0; (intCounter < intEventCounter); intCounter = (intCounter + 1))
					{
						_DPCCAxEvents_SinkHelper tempSinkHelper = ((_DPCCAxEvents_SinkHelper)(m_aEventSinkHelpers[intCounter]));
						if (((tempSinkHelper.m_pcxReceiveResponseEventDelegate != null) 
									&& tempSinkHelper.m_pcxReceiveResponseEventDelegate.Equals(eventToRemove)))
						{
							m_aEventSinkHelpers.RemoveAt(intCounter);
							m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
							if ((intEventCounter == 1))
							{
								System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Same steps as the other add methods, storing the delegate in the binary-report field.
		/// </summary>
		public void add_pcxReceiveBinaryReportEvent(_DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler newEvent)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_ConnectionPoint == null))
				{
					this.Init();
				}
				_DPCCAxEvents_SinkHelper tempSinkHelper = new _DPCCAxEvents_SinkHelper();
				int tempCookie = new int();
				m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
				tempSinkHelper.m_dwCookie = tempCookie;
				tempSinkHelper.m_pcxReceiveBinaryReportEventDelegate = newEvent;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Example: with helpers A and B in the list, removing B reads a count of 2 and keeps the
		/// connection point; removing A afterwards reads 1 and releases it.
		/// </summary>
		public void remove_pcxReceiveBinaryReportEvent(_DPCCAxEvents_pcxReceiveBinaryReportEventEventHandler eventToRemove)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_aEventSinkHelpers != null))
				{
					int intEventCounter = m_aEventSinkHelpers.Count;
					int intCounter;
					for (intCounter = 0; (intCounter < intEventCounter); intCounter = (intCounter + 1))
					{
						_DPCCAxEvents_SinkHelper tempSinkHelper = ((_DPCCAxEvents_SinkHelper)(m_aEventSinkHelpers[intCounter]));
						if (((tempSinkHelper.m_pcxReceiveBinaryReportEventDelegate != null) 
									&& tempSinkHelper.m_pcxReceiveBinaryReportEventDelegate.Equals(eventToRemove)))
						{
							m_aEventSinkHelpers.RemoveAt(intCounter);
							m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
							if ((intEventCounter == 1))
							{
								System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Same steps as the other add methods, storing the delegate in the BCC data field.
		/// </summary>
		public void add_pcxReceiveDataBCCEvent(_DPCCAxEvents_pcxReceiveDataBCCEventEventHandler newEvent)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_ConnectionPoint == null))
				{
					this.Init();
				}
				_DPCCAxEvents_SinkHelper tempSinkHelper = new _DPCCAxEvents_SinkHelper();
				int tempCookie = new int();
				m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
				tempSinkHelper.m_dwCookie = tempCookie;
				tempSinkHelper.m_pcxReceiveDataBCCEventDelegate = newEvent;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Helpers for every event share one list, so the count of 1 checked below counts
		/// subscriptions to all events, not just this one.
		/// </summary>
		public void remove_pcxReceiveDataBCCEvent(_DPCCAxEvents_pcxReceiveDataBCCEventEventHandler eventToRemove)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_aEventSinkHelpers != null))
				{
					int intEventCounter = m_aEventSinkHelpers.Count;
					int intCounter;
					for (intCounter = 0; (intCounter < intEventCounter); intCounter = (intCounter + 1))
					{
						_DPCCAxEvents_SinkHelper tempSinkHelper = ((_DPCCAxEvents_SinkHelper)(m_aEventSinkHelpers[intCounter]));
						if (((tempSinkHelper.m_pcxReceiveDataBCCEventDelegate != null) 
									&& tempSinkHelper.m_pcxReceiveDataBCCEventDelegate.Equals(eventToRemove)))
						{
							m_aEventSinkHelpers.RemoveAt(intCounter);
							m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
							if ((intEventCounter == 1))
							{
								System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Same steps as the other add methods, storing the delegate in the HF data field.
		/// </summary>
		public void add_pcxReceiveDataHFEvent(_DPCCAxEvents_pcxReceiveDataHFEventEventHandler newEvent)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_ConnectionPoint == null))
				{
					this.Init();
				}
				_DPCCAxEvents_SinkHelper tempSinkHelper = new _DPCCAxEvents_SinkHelper();
				int tempCookie = new int();
				m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
				tempSinkHelper.m_dwCookie = tempCookie;
				tempSinkHelper.m_pcxReceiveDataHFEventDelegate = newEvent;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Removes at most one helper per call, the first equal HF delegate in list order.
		/// </summary>
		public void remove_pcxReceiveDataHFEvent(_DPCCAxEvents_pcxReceiveDataHFEventEventHandler eventToRemove)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if ((m_aEventSinkHelpers != null))
				{
					int intEventCounter = m_aEventSinkHelpers.Count;
					int intCounter;
					for (intCounter = 0; (intCounter < intEventCounter); intCounter = (intCounter + 1))
					{
						_DPCCAxEvents_SinkHelper tempSinkHelper = ((_DPCCAxEvents_SinkHelper)(m_aEventSinkHelpers[intCounter]));
						if (((tempSinkHelper.m_pcxReceiveDataHFEventDelegate != null) 
									&& tempSinkHelper.m_pcxReceiveDataHFEventDelegate.Equals(eventToRemove)))
						{
							m_aEventSinkHelpers.RemoveAt(intCounter);
							m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
							if ((intEventCounter == 1))
							{
								System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// The cast throws InvalidCastException if container does not implement
		/// IConnectionPointContainer; no connection is made until the first add.
		/// </summary>
		public _DPCCAxEvents_EventProvider(object container)
		{
			m_ConnectionPointContainer = ((IConnectionPointContainer)(container));
		}
		
		/// <summary>
		/// Calls ReleaseEventSinks, then tells the garbage collector not to run a finalizer for
		/// this object.
		/// </summary>
		public void Dispose()
		{
			this.ReleaseEventSinks();
			System.GC.SuppressFinalize(this);
		}
	}

}
