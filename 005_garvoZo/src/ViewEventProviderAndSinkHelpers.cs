/*
 * Bridges COM connection-point events to .NET delegates. The event provider wraps an object that
 * must implement IConnectionPointContainer. The first handler added to either event looks up one
 * connection point. Every add then creates a fresh sink helper, advises it on that point and
 * stores the returned cookie with the handler. Incoming COM calls reach a sink helper method,
 * which forwards the arguments to its delegate if one is set; removing the last helper, or
 * disposing, unadvises and releases the point, and a later add looks it up again.
 */
namespace garvoZo
{
    using System.Runtime.InteropServices;
    using System;
    
    
    /// <summary>
    /// The provider sets exactly one of the two delegate fields on each instance it creates, so a
    /// helper answers only the event it was made for.
    /// </summary>
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    public sealed class _ITalletraViewEvents_SinkHelper : _ITalletraViewEvents
    {
        
        /// <summary>
        /// Cookie returned by Advise, which the provider passes back to Unadvise to detach this
        /// instance; it stays zero until Advise has returned.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Set by the provider's VideoAttach add accessor; VideoAttach below forwards only when
        /// this is non-null.
        /// </summary>
        public _ITalletraViewEvents_VideoAttachEventHandler m_VideoAttachDelegate;
        
        public _ITalletraViewEvents_ViewEventHandler m_ViewDelegate;
        
        /// <summary>
        /// Internal, so only code in this assembly creates helpers; all delegates start null, so
        /// events without a handler are dropped.
        /// </summary>
        internal _ITalletraViewEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_VideoAttachDelegate = null;
            this.m_ViewDelegate = null;
        }
        
        /// <summary>
        /// Called by the event source; with no delegate assigned the call is ignored instead of
        /// throwing.
        /// </summary>
        public void VideoAttach(object pVideo, int videoId, object pView, int viewId)
        {
            if ((this.m_VideoAttachDelegate != null))
            {
                this.m_VideoAttachDelegate(pVideo, videoId, pView, viewId);
            }
        }
        
        public void View(object pView, int flag, int value)
        {
            if ((this.m_ViewDelegate != null))
            {
                this.m_ViewDelegate(pView, flag, value);
            }
        }
    }
    
    /// <summary>
    /// Holds one shared connection point and one list of sink helpers for both events; the list's
    /// total count, not a per-event count, decides when the point is released.
    /// </summary>
    internal sealed class _ITalletraViewEvents_EventProvider : _ITalletraViewEvents_Event, IDisposable
    {
        
        /// <summary>
        /// Null before the first add and again after the last remove or Dispose; the add accessors
        /// treat null as the signal to call Init.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Sink helpers for both events together, in subscription order; null whenever the
        /// connection point is released, which the remove accessors check before touching it.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Must run under the provider lock, with the container stored by the constructor. It looks
        /// up the connection point for the event interface named by the GUID below and starts an
        /// empty helper list, discarding any earlier one.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tempConnectionPoint = null;
            System.Guid tempGuid = new System.Guid(new byte[] {
                    104,
                    153,
                    244,
                    246,
                    163,
                    145,
                    213,
                    76,
                    168,
                    102,
                    110,
                    209,
                    33,
                    109,
                    218,
                    34});
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = tempConnectionPoint;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public event _ITalletraViewEvents_VideoAttachEventHandler VideoAttach
        {
            add
            {
                // Locking on the provider serializes add, remove and Dispose, so Init runs once
                // and the list and connection point always change together.
                lock(this)
                {
                    if ((this.m_ConnectionPoint == null))
                    {
                        this.Init();
                    }
                    _ITalletraViewEvents_SinkHelper tempSinkHelper = new _ITalletraViewEvents_SinkHelper();
                    int tempCookie = 0;
                    // Advise hooks the helper to the source before its delegate is assigned, so an
                    // event arriving in between finds a null delegate and is ignored; if Advise
                    // throws, the helper is never added to the list.
                    this.m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                    tempSinkHelper.m_dwCookie = tempCookie;
                    tempSinkHelper.m_VideoAttachDelegate = value;
                    // Adding the same handler twice creates two helpers and two advisories, so it
                    // fires twice and must be removed twice.
                    this.m_aEventSinkHelpers.Add(tempSinkHelper);
                }
            }
            remove
            {
                lock(this)
                {
                    if ((this.m_aEventSinkHelpers != null))
                    {
                        // The count is taken before any removal, and the loop returns on the first
                        // match, so the shrunken list is never indexed.
                        int tempCount = this.m_aEventSinkHelpers.Count;
                        int i = 0;
                        for (
                        ; (i < tempCount); 
                        i = (i + 1))
                        {
                            _ITalletraViewEvents_SinkHelper tempSinkHelper = ((_ITalletraViewEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            // Delegate equality compares target and method, so an equal handler
                            // matches even as a different instance; helpers made for the View
                            // event have a null field here and are skipped.
                            if (((tempSinkHelper.m_VideoAttachDelegate != null) 
                                        && tempSinkHelper.m_VideoAttachDelegate.Equals(value)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                                // tempCount includes helpers of both events. For example, one
                                // VideoAttach and one View handler give 2, so removing the first
                                // keeps the point; removing the second then sees 1 and releases
                                // it.
                                if ((tempCount > 1))
                                {
                                    return;
                                }
                                // The RemoveAt above already emptied the list, so releasing the
                                // point and nulling both fields returns the provider to its state
                                // before Init; the next add calls Init again.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                        }
                    }
                }
            }
        }
        
        /// <summary>
        /// Same pattern as VideoAttach, except the helper's View delegate is set on add and is the
        /// field matched on remove.
        /// </summary>
        public event _ITalletraViewEvents_ViewEventHandler View
        {
            add
            {
                lock(this)
                {
                    if ((this.m_ConnectionPoint == null))
                    {
                        this.Init();
                    }
                    _ITalletraViewEvents_SinkHelper tempSinkHelper = new _ITalletraViewEvents_SinkHelper();
                    int tempCookie = 0;
                    this.m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                    tempSinkHelper.m_dwCookie = tempCookie;
                    tempSinkHelper.m_ViewDelegate = value;
                    this.m_aEventSinkHelpers.Add(tempSinkHelper);
                }
            }
            remove
            {
                lock(this)
                {
                    if ((this.m_aEventSinkHelpers != null))
                    {
                        int tempCount = this.m_aEventSinkHelpers.Count;
                        int i = 0;
                        for (
                        ; (i < tempCount); 
                        i = (i + 1))
                        {
                            _ITalletraViewEvents_SinkHelper tempSinkHelper = ((_ITalletraViewEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            if (((tempSinkHelper.m_ViewDelegate != null) 
                                        && tempSinkHelper.m_ViewDelegate.Equals(value)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                                // As in VideoAttach, a count above 1 means helpers of either event
                                // remain, so the shared point must stay advised.
                                if ((tempCount > 1))
                                {
                                    return;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                        }
                    }
                }
            }
        }
        
        /// <summary>
        /// Stores the container only; the cast fails if the object lacks IConnectionPointContainer,
        /// while the connection point lookup waits until the first add.
        /// </summary>
        public _ITalletraViewEvents_EventProvider(object container)
        {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
        }
        
        /// <summary>
        /// Unadvises the sinks still attached and releases the connection point.
        /// </summary>
        public void Dispose()
        {
            lock(this)
            {
                if ((this.m_ConnectionPoint != null))
                {
                    // Each remaining helper is unadvised whichever event it serves; if no handler
                    // was ever added, or all were removed, the point is null and this block is
                    // skipped.
                    foreach (_ITalletraViewEvents_SinkHelper tempSinkHelper in this.m_aEventSinkHelpers)
                    {
                        this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                    }
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            System.GC.SuppressFinalize(this);
        }
    }
    
    /// <summary>
    /// Receives calls on the global events interface and forwards each to the matching delegate
    /// field if set; calls for events without a handler are dropped.
    /// </summary>
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    public sealed class _ITalletraGlobalEvents_SinkHelper : _ITalletraGlobalEvents
    {
        
        /// <summary>
        /// Cookie from Advise, kept so the same helper can later be detached with Unadvise; zero
        /// until then.
        /// </summary>
        public int m_dwCookie;
        
        public _ITalletraGlobalEvents_DevChangeEventHandler m_DevChangeDelegate;
        
        public _ITalletraGlobalEvents_IdCardEventHandler m_IdCardDelegate;
        
        public _ITalletraGlobalEvents_OcrEventHandler m_OcrDelegate;
        
        public _ITalletraGlobalEvents_ArrivalEventHandler m_ArrivalDelegate;
        
        public _ITalletraGlobalEvents_TouchEventHandler m_TouchDelegate;
        
        public _ITalletraGlobalEvents_MoveDetecEventHandler m_MoveDetecDelegate;
        
        public _ITalletraGlobalEvents_BiokeyEventHandler m_BiokeyDelegate;
        
        public _ITalletraGlobalEvents_TemplOcrEventHandler m_TemplOcrDelegate;
        
        public _ITalletraGlobalEvents_ReaderEventHandler m_ReaderDelegate;
        
        public _ITalletraGlobalEvents_MagneticCardEventHandler m_MagneticCardDelegate;
        
        public _ITalletraGlobalEvents_ShenZhenTongEventHandler m_ShenZhenTongDelegate;
        
        internal _ITalletraGlobalEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_DevChangeDelegate = null;
            this.m_IdCardDelegate = null;
            this.m_OcrDelegate = null;
            this.m_ArrivalDelegate = null;
            this.m_TouchDelegate = null;
            this.m_MoveDetecDelegate = null;
            this.m_BiokeyDelegate = null;
            this.m_TemplOcrDelegate = null;
            this.m_ReaderDelegate = null;
            this.m_MagneticCardDelegate = null;
            this.m_ShenZhenTongDelegate = null;
        }
        
        /// <summary>
        /// Every forwarding method below has this shape: arguments pass through unchanged, and a
        /// null delegate means the call is ignored.
        /// </summary>
        public void DevChange(int type, int idx, int dbt)
        {
            if ((this.m_DevChangeDelegate != null))
            {
                this.m_DevChangeDelegate(type, idx, dbt);
            }
        }
        
        public void IdCard(int ret)
        {
            if ((this.m_IdCardDelegate != null))
            {
                this.m_IdCardDelegate(ret);
            }
        }
        
        public void Ocr(int flag, int ret)
        {
            if ((this.m_OcrDelegate != null))
            {
                this.m_OcrDelegate(flag, ret);
            }
        }
        
        public void Arrival(object pVideo, int id)
        {
            if ((this.m_ArrivalDelegate != null))
            {
                this.m_ArrivalDelegate(pVideo, id);
            }
        }
        
        public void Touch(object pVideo)
        {
            if ((this.m_TouchDelegate != null))
            {
                this.m_TouchDelegate(pVideo);
            }
        }
        
        public void MoveDetec(object pVideo, int id)
        {
            if ((this.m_MoveDetecDelegate != null))
            {
                this.m_MoveDetecDelegate(pVideo, id);
            }
        }
        
        public void Biokey(int ret)
        {
            if ((this.m_BiokeyDelegate != null))
            {
                this.m_BiokeyDelegate(ret);
            }
        }
        
        public void TemplOcr(int ret)
        {
            if ((this.m_TemplOcrDelegate != null))
            {
                this.m_TemplOcrDelegate(ret);
            }
        }
        
        public void Reader(int type, int subtype)
        {
            if ((this.m_ReaderDelegate != null))
            {
                this.m_ReaderDelegate(type, subtype);
            }
        }
        
        public void MagneticCard(int type)
        {
            if ((this.m_MagneticCardDelegate != null))
            {
                this.m_MagneticCardDelegate(type);
            }
        }
        
        public void ShenZhenTong(int ret)
        {
            if ((this.m_ShenZhenTongDelegate != null))
            {
                this.m_ShenZhenTongDelegate(ret);
            }
        }
    }
}
