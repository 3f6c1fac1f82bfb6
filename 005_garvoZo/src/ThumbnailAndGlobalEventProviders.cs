/*
 * Connects .NET event handlers to COM connection points. Each provider casts the object it is
 * given to IConnectionPointContainer and, on first use, looks up one connection point by a fixed
 * interface ID. For the global events, adding a handler creates a sink helper, advises it, and
 * records the returned cookie and the handler both in the sink and in a list. Removing a handler
 * finds the first sink holding it, unadvises that cookie, and releases the connection point when
 * the list empties. The connection point and the sink list are set and cleared together under a
 * lock on the provider, so a later add starts a fresh connection.
 */
namespace garvoZo
{
	using System;
	using System.Runtime.InteropServices;
	using System.Runtime.InteropServices.ComTypes;
	using Microsoft.Win32;
	using System.Collections;
	using System.Runtime.CompilerServices;
    using System.Reflection.Emit;


	/// <summary>
	/// <para>Event sink that receives the events of the <see cref="_ITalletraThumbnailEvents"/> interface 
	///	from a connection point.</para>
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
[TypeLibType( TypeLibTypeFlags.FHidden )]
public sealed class _ITalletraThumbnailEvents_SinkHelper : _ITalletraThumbnailEvents
{

/// <summary>
/// Cookie returned by IConnectionPoint.Advise for this sink; it is what Unadvise later needs to
/// detach the sink.
/// </summary>
public int m_dwCookie;
internal _ITalletraThumbnailEvents_SinkHelper()
{
	// Zero until an Advise call fills in a real cookie.
	m_dwCookie = 0;
}

} //_ITalletraThumbnailEvents_SinkHelper


/// <summary>
/// Holds the container and can look up a connection point for the thumbnail events, but exposes no
/// add or remove of its own.
/// </summary>
internal sealed class _ITalletraThumbnailEvents_EventProvider : _ITalletraThumbnailEvents_Event, IDisposable
{
	/// <summary>
	/// Set once by the constructor and kept for the provider's lifetime; Init looks the connection
	/// point up through it.
	/// </summary>
	private IConnectionPointContainer m_ConnectionPointContainer;
	/// <summary>
	/// Created by Init together with the connection point.
	/// </summary>
	private ArrayList m_aEventSinkHelpers;
	/// <summary>
	/// Null until Init runs.
	/// </summary>
	private IConnectionPoint m_ConnectionPoint;

	/// <summary>
	/// Looks up the connection point by interface ID and starts an empty sink list. If
	/// FindConnectionPoint throws, neither field is assigned.
	/// </summary>
	private void Init()
{
	IConnectionPoint pCP = null;
	// Interface ID of the connection point to request, built with Guid's 16-byte array
	// constructor.
	Guid tmp_guid = new Guid( new byte[] { 255, 142, 90, 27, 181, 77, 105, 70, 190, 25, 154, 220, 178, 177, 8, 110 } );
	m_ConnectionPointContainer.FindConnectionPoint( ref tmp_guid, out pCP );
	m_ConnectionPoint = pCP;
	m_aEventSinkHelpers = new ArrayList();
}


	/// <summary>
	/// The cast throws InvalidCastException if container does not expose connection points. The
	/// connection point itself is looked up later by Init.
	/// </summary>
	public _ITalletraThumbnailEvents_EventProvider( Object container )
	{
      m_ConnectionPointContainer = (IConnectionPointContainer)container;
    }

	/// <summary>
	/// Releases no COM object here; it only tells the garbage collector to skip finalization.
	/// </summary>
	public void Dispose()
	{
		GC.SuppressFinalize( this );
	}
} // _ITalletraThumbnailEvents_EventProvider



/// <summary>
/// <para>Provides the methods that manage connections between connection points 
///	and sinks for the <see cref="_ITalletraGlobalEvents"/> interface.</para></summary>	
internal sealed class _ITalletraGlobalEvents_EventProvider : _ITalletraGlobalEvents_Event, IDisposable
{
	/// <summary>
	/// Set once by the constructor; Init asks it for the connection point each time the connection
	/// has to be rebuilt.
	/// </summary>
	private IConnectionPointContainer m_ConnectionPointContainer;
	/// <summary>
	/// One sink helper per added handler, in the order they were added. It is null exactly when
	/// m_ConnectionPoint is null, because both are set in Init and cleared together.
	/// </summary>
	private ArrayList m_aEventSinkHelpers;
	/// <summary>
	/// Null before the first add, after the last handler is removed, and after Dispose; a null
	/// value makes the next add call Init.
	/// </summary>
	private IConnectionPoint m_ConnectionPoint;

	/// <summary>
	/// Looks up the global-events connection point and starts an empty sink list. If
	/// FindConnectionPoint throws, both fields stay null and the next add tries again.
	/// </summary>
	private void Init()
{
	IConnectionPoint pCP = null;
	// Interface ID of the global-events connection point, built with Guid's 16-byte array
	// constructor.
	Guid tmp_guid = new Guid( new byte[] { 152, 118, 62, 1, 67, 236, 209, 74, 147, 11, 43, 74, 242, 131, 57, 177 } );
	m_ConnectionPointContainer.FindConnectionPoint( ref tmp_guid, out pCP );
	m_ConnectionPoint = pCP;
	m_aEventSinkHelpers = new ArrayList();
}


#region _ITalletraGlobalEvents_Event Member

/// <summary>
/// Each add opens its own COM connection: one sink, one Advise call, one cookie per handler, even
/// when the same handler is added twice.
/// </summary>
public event _ITalletraGlobalEvents_DevChangeEventHandler DevChange
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	// The lock covers the lazy Init, the Advise call and the list update, so two threads adding at
	// once cannot both run Init or interleave list changes.
	lock( this )
	{
		// Lazy connection: nothing is looked up until the first handler of any event is added.
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		// Advise goes before the list update, so if Advise throws, the sink is never stored and
		// remove will not try to unadvise it.
		m_ConnectionPoint.Advise( eventSink, out cookie );
		// Unadvise in remove and Dispose needs this cookie.
		eventSink.m_dwCookie = cookie;
		eventSink.m_DevChangeDelegate = value;
		// Only the DevChange slot is filled; the sink's other delegate slots stay null, so the
		// null checks in the other events' remove never match this sink.
		m_aEventSinkHelpers.Add( eventSink );
	}
}

// Handlers are matched with Delegate.Equals, so removing a handler that was never added changes
// nothing.
remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		// A null list means there is no connection at all, so there is nothing to remove.
		if ( null != m_aEventSinkHelpers )
		{
			// count is read before RemoveAt, so 1 == count below means the list is now empty.
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				// The null check skips sinks added through other events, whose DevChange slot is
				// empty.
				if ( null != eventSink.m_DevChangeDelegate && eventSink.m_DevChangeDelegate.Equals( value ) )
				{
					// Taking the sink out of the list first means Dispose cannot try to unadvise
					// it again.
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					// Example: with sinks A and B, removing A sees count 2 and keeps the
					// connection; removing B next sees count 1, so the connection point is
					// released and both fields are cleared for a later Init.
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					// Only the first matching sink goes; a handler added twice needs two removes.
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same steps as DevChange's add, but the handler goes in the IdCard slot and the sink's other
/// slots stay null.
/// </summary>
public event _ITalletraGlobalEvents_IdCardEventHandler IdCard
{
// Init creates the list, so the list exists by the time the sink is added.
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_IdCardDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

/// <summary>
/// Same steps as DevChange's remove, but only sinks whose IdCard slot holds this handler match.
/// </summary>
remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				if ( null != eventSink.m_IdCardDelegate && eventSink.m_IdCardDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same add and remove steps as DevChange, using the Ocr slot of each sink.
/// </summary>
public event _ITalletraGlobalEvents_OcrEventHandler Ocr
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		// Shares the one connection point with every other event; any event's first add triggers
		// Init.
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_OcrDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				if ( null != eventSink.m_OcrDelegate && eventSink.m_OcrDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same pattern as DevChange, with the handler kept in the sink's Arrival slot.
/// </summary>
public event _ITalletraGlobalEvents_ArrivalEventHandler Arrival
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_ArrivalDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				// Only sinks added through Arrival have this slot set, so handlers of other events
				// are never removed here.
				if ( null != eventSink.m_ArrivalDelegate && eventSink.m_ArrivalDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same pattern as DevChange, with the handler kept in the Touch slot.
/// </summary>
public event _ITalletraGlobalEvents_TouchEventHandler Touch
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_TouchDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				if ( null != eventSink.m_TouchDelegate && eventSink.m_TouchDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same pattern as DevChange, with the handler kept in the MoveDetec slot.
/// </summary>
public event _ITalletraGlobalEvents_MoveDetecEventHandler MoveDetec
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_MoveDetecDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				if ( null != eventSink.m_MoveDetecDelegate && eventSink.m_MoveDetecDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						// Releasing here drops the connection point shared by all events, which
						// happens only when this was the last sink of any event.
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same pattern as DevChange, with the handler kept in the Biokey slot.
/// </summary>
public event _ITalletraGlobalEvents_BiokeyEventHandler Biokey
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_BiokeyDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				if ( null != eventSink.m_BiokeyDelegate && eventSink.m_BiokeyDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same pattern as DevChange, with the handler kept in the TemplOcr slot.
/// </summary>
public event _ITalletraGlobalEvents_TemplOcrEventHandler TemplOcr
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_TemplOcrDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				if ( null != eventSink.m_TemplOcrDelegate && eventSink.m_TemplOcrDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same pattern as DevChange, with the handler kept in the Reader slot.
/// </summary>
public event _ITalletraGlobalEvents_ReaderEventHandler Reader
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_ReaderDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				if ( null != eventSink.m_ReaderDelegate && eventSink.m_ReaderDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same pattern as DevChange, with the handler kept in the MagneticCard slot.
/// </summary>
public event _ITalletraGlobalEvents_MagneticCardEventHandler MagneticCard
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_MagneticCardDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				if ( null != eventSink.m_MagneticCardDelegate && eventSink.m_MagneticCardDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

/// <summary>
/// Same pattern as DevChange, with the handler kept in the ShenZhenTong slot.
/// </summary>
public event _ITalletraGlobalEvents_ShenZhenTongEventHandler ShenZhenTong
{
add
{
	_ITalletraGlobalEvents_SinkHelper eventSink;
	int cookie;
	lock( this )
	{
		if( null == m_ConnectionPoint )
			Init();

		eventSink = new _ITalletraGlobalEvents_SinkHelper();
		cookie = 0;
		m_ConnectionPoint.Advise( eventSink, out cookie );
		eventSink.m_dwCookie = cookie;
		eventSink.m_ShenZhenTongDelegate = value;
		m_aEventSinkHelpers.Add( eventSink );
	}
}

remove
{
	int index, count;
	_ITalletraGlobalEvents_SinkHelper eventSink;
	lock( this )
	{
		if ( null != m_aEventSinkHelpers )
		{
			count = m_aEventSinkHelpers.Count;
			for ( index = 0; index < count; ++index )
			{
				eventSink = (_ITalletraGlobalEvents_SinkHelper) m_aEventSinkHelpers[index];
				if ( null != eventSink.m_ShenZhenTongDelegate && eventSink.m_ShenZhenTongDelegate.Equals( value ) )
				{
					m_aEventSinkHelpers.RemoveAt( index );
					// Unadvise uses the cookie saved on the sink when its add ran Advise.
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
					if ( 1 == count )
					{
						Marshal.ReleaseComObject( m_ConnectionPoint );
						m_ConnectionPoint = null;
						m_aEventSinkHelpers = null;
					}
					break;
				}
			}
		}
	}
}
}

#endregion

	/// <summary>
	/// The cast throws InvalidCastException if container does not expose connection points. No
	/// connection is made until the first handler is added.
	/// </summary>
	public _ITalletraGlobalEvents_EventProvider( Object container )
	{
      m_ConnectionPointContainer = (IConnectionPointContainer)container;
    }

	/// <summary>Unadvises the sinks still attached and releases the connection point.</summary>
	public void Dispose()
	{
		// Uses the same lock as add and remove, so Dispose cannot run in the middle of a handler
		// change.
		lock( this )
		{
			// When the connection point is null the list is null too, so this one check guards the
			// loop below.
			if ( null != m_ConnectionPoint )
			{
				// Every remaining sink is unadvised before the connection point is released,
				// whichever event it was added through.
				foreach ( _ITalletraGlobalEvents_SinkHelper eventSink in m_aEventSinkHelpers )
					m_ConnectionPoint.Unadvise( eventSink.m_dwCookie );
				Marshal.ReleaseComObject( m_ConnectionPoint );
				m_ConnectionPoint = null;
				// The container reference is kept, so adding a handler after Dispose runs Init
				// again and opens a new connection.
				m_aEventSinkHelpers = null;
			}
		}
		// Runs whether or not a connection existed.
		GC.SuppressFinalize( this );
	}
} // _ITalletraGlobalEvents_EventProvider




}
