/*
 * Wraps two ActiveX controls, a view and a thumbnail list, as Windows Forms controls built on
 * AxHost, each created from the CLSID given in its attribute and its constructor. AxHost calls
 * AttachInterfaces to cast the live control to its COM interface and store it in ocx. Every public
 * wrapper method then checks ocx and either throws InvalidActiveXStateException or passes its
 * arguments straight through and returns the control's result unchanged. CreateSink connects an
 * event sink to the control's connection point, and DetachSink disconnects it through the saved
 * cookie. View events travel from COM into AxTalletraViewEventMulticaster, which wraps the
 * arguments in an event object and calls back into the host to raise the public .NET event.
 */
namespace AxgarvoZo
{
    using Microsoft.Win32;
    using System;
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;

    /// <summary>
    /// The CLSID here must match the string passed to the base constructor. DefaultEvent makes
    /// VideoAttach the event the forms designer picks by default, and DesignTimeVisible lets the
    /// control appear on a design surface.
    /// </summary>
    [ClsidAttribute("{26ba9e7f-78e9-4fb8-a05c-a4185d80d759}"), DefaultEvent("VideoAttach"), DesignTimeVisible(true)]
    public class AxTalletraView : AxHost
    {
        /// <summary>
        /// Null until AttachInterfaces succeeds. Every wrapper method tests this field before
        /// touching the control.
        /// </summary>
        private garvoZo.ITalletraView ocx;
        private AxTalletraViewEventMulticaster eventMulticaster;
        /// <summary>
        /// Left null when CreateSink fails. DetachSink needs it to undo the connection.
        /// </summary>
        private ConnectionPointCookie cookie;

        /// <summary>
        /// AxHost expects the CLSID without braces here, while the attribute above carries the
        /// braced form of the same value.
        /// </summary>
        public AxTalletraView() : base("26ba9e7f-78e9-4fb8-a05c-a4185d80d759")
        {
        }

        /// <summary>
        /// Raised only through RaiseOnVideoAttach, which the multicaster calls when the control
        /// fires its VideoAttach callback.
        /// </summary>
        public event _ITalletraViewEvents_VideoAttachEventHandler VideoAttach;

        public event _ITalletraViewEvents_ViewEventHandler View;

        /// <summary>
        /// Shows the guard used by every wrapper below. Calling before the control is attached, for
        /// example before the handle exists, throws InvalidActiveXStateException naming the method
        /// with kind MethodInvoke instead of a NullReferenceException. The returned object comes
        /// straight from COM, with no conversion.
        /// </summary>
        public virtual object GetView()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("GetView", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetView();
        }

        /// <summary>
        /// The image object is handed to COM as is. The bool result is whatever the control
        /// reports, and nothing is checked on this side.
        /// </summary>
        public virtual bool SelectImage(object pImage)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SelectImage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SelectImage(pImage);
        }

        public virtual bool SelectVideo(object pVideo)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SelectVideo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SelectVideo(pVideo);
        }

        public virtual bool SelectNull()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SelectNull", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SelectNull();
        }

        public virtual bool SetZoomIn()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetZoomIn", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetZoomIn();
        }

        public virtual bool SetZoomOut()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetZoomOut", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetZoomOut();
        }

        public virtual bool SetOriginal()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetOriginal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetOriginal();
        }

        public virtual bool SetAdapt()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetAdapt", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetAdapt();
        }

        /// <summary>
        /// bFull is forwarded unchanged. Any switching between full-screen and normal happens
        /// inside the control.
        /// </summary>
        public virtual bool SetFullScreen(bool bFull)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetFullScreen", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetFullScreen(bFull);
        }

        /// <summary>
        /// The int is the control's own state code. It is returned without interpretation and can
        /// be passed back through SetState.
        /// </summary>
        public virtual int GetState()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("GetState", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetState();
        }

        public virtual bool SetState(int state)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetState", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetState(state);
        }

        /// <summary>
        /// The colour travels as a raw uint with no conversion from System.Drawing.Color, so the
        /// caller must already hold it in the form the control expects.
        /// </summary>
        public virtual bool SetBkColor(uint clr)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetBkColor", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetBkColor(clr);
        }

        public virtual bool SetText(string text, uint clr)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetText", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetText(text, clr);
        }

        /// <summary>
        /// Returns an untyped object from the control. The same kind of object is what
        /// SetSelectRect accepts.
        /// </summary>
        public virtual object GetSelectRect()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("GetSelectRect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetSelectRect();
        }

        public virtual bool SetSelectRect(object pRect)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetSelectRect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetSelectRect(pRect);
        }

        public virtual bool PlayCaptureEffect()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("PlayCaptureEffect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PlayCaptureEffect();
        }

        public virtual bool SetScale(int scale)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetScale", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetScale(scale);
        }

        public virtual bool SetRatio(int ratio)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetRatio", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetRatio(ratio);
        }

        /// <summary>
        /// All six formatting values go to the control in the same order, with no range checks on
        /// sizes or styles.
        /// </summary>
        public virtual bool SetRectangleFormat(int lineStyle, int lineSize, uint lineColor, int pointStyle, int pointSize, uint pointColor)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetRectangleFormat", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetRectangleFormat(lineStyle, lineSize, lineColor, pointStyle, pointSize, pointColor);
        }

        public virtual bool SetCarpete()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetCarpete", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetCarpete();
        }

        /// <summary>
        /// flag, pRect, cWidth and boxColor are forwarded unchanged in this order, and their
        /// meaning is defined by the control.
        /// </summary>
        public virtual bool DrawCustomRect(int flag, object pRect, int cWidth, uint boxColor)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("DrawCustomRect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawCustomRect(flag, pRect, cWidth, boxColor);
        }

        /// <summary>
        /// Needs ocx to be set already, because the connection point is looked up on that object.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                this.eventMulticaster = new AxTalletraViewEventMulticaster(this);
                // Subscribes the multicaster to the control's _ITalletraViewEvents connection
                // point. Any failure is swallowed and cookie stays null, so VideoAttach and View
                // silently never fire.
                this.cookie = new ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(garvoZo._ITalletraViewEvents));
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// If CreateSink failed, cookie is null and Disconnect throws NullReferenceException. The
        /// catch swallows that too, so detaching never throws.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                this.cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// GetOcx returns the underlying COM object, and the cast asks it for the ITalletraView
        /// interface.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                // If the control does not expose ITalletraView, the cast fails and the catch
                // leaves ocx null. The failure then shows up later as InvalidActiveXStateException
                // from the first method called, not here.
                this.ocx = (garvoZo.ITalletraView) base.GetOcx();
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Internal, so only code in this assembly, namely the multicaster, can raise the event.
        /// With no subscribers the call does nothing.
        /// </summary>
        internal void RaiseOnVideoAttach(object sender, _ITalletraViewEvents_VideoAttachEvent e)
        {
            if (this.VideoAttach != null)
            {
                this.VideoAttach(sender, e);
            }
        }

        /// <summary>
        /// Same pattern as RaiseOnVideoAttach, but for the View event.
        /// </summary>
        internal void RaiseOnView(object sender, _ITalletraViewEvents_ViewEvent e)
        {
            if (this.View != null)
            {
                this.View(sender, e);
            }
        }
    }

    /// <summary>
    /// Carries the four VideoAttach callback arguments as public fields, in the order the control
    /// sent them.
    /// </summary>
    public class _ITalletraViewEvents_VideoAttachEvent
    {
        public object pVideo;
        public int videoId;
        public object pView;
        public int viewId;

        public _ITalletraViewEvents_VideoAttachEvent(object pVideo, int videoId, object pView, int viewId)
        {
            this.pVideo = pVideo;
            this.videoId = videoId;
            this.pView = pView;
            this.viewId = viewId;
        }
    }

    /// <summary>
    /// flag and value are copied from the control untouched, and their meaning is set by the
    /// control, not by this wrapper.
    /// </summary>
    public class _ITalletraViewEvents_ViewEvent
    {
        public object pView;
        public int flag;
        public int value;

        public _ITalletraViewEvents_ViewEvent(object pView, int flag, int value)
        {
            this.pView = pView;
            this.flag = flag;
            this.value = value;
        }
    }

    /// <summary>
    /// With ClassInterfaceType.None, COM reaches this sink only through _ITalletraViewEvents, the
    /// interface the connection point expects.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxTalletraViewEventMulticaster : garvoZo._ITalletraViewEvents
    {
        /// <summary>
        /// The host whose Raise methods receive every event this sink gets.
        /// </summary>
        private AxTalletraView parent;

        public AxTalletraViewEventMulticaster(AxTalletraView parent)
        {
            this.parent = parent;
        }

        /// <summary>
        /// Called by COM through _ITalletraViewEvents. It builds the argument object first, so
        /// handlers see a snapshot of the four values.
        /// </summary>
        public virtual void VideoAttach(object pVideo, int videoId, object pView, int viewId)
        {
            _ITalletraViewEvents_VideoAttachEvent e = new _ITalletraViewEvents_VideoAttachEvent(pVideo, videoId, pView, viewId);
            // Passes parent as sender, so VideoAttach handlers receive the AxTalletraView rather
            // than the multicaster.
            this.parent.RaiseOnVideoAttach(this.parent, e);
        }

        /// <summary>
        /// Same forwarding as VideoAttach, with the host passed as sender.
        /// </summary>
        public virtual void View(object pView, int flag, int value)
        {
            _ITalletraViewEvents_ViewEvent e = new _ITalletraViewEvents_ViewEvent(pView, flag, value);
            this.parent.RaiseOnView(this.parent, e);
        }
    }

    /// <summary>
    /// Hosts the thumbnail ActiveX control. It follows the same attach, guard and sink rules as
    /// AxTalletraView but declares no events of its own.
    /// </summary>
    [ClsidAttribute("{b5535a1b-d25b-4b3c-854f-94b12e284a4e}"), DesignTimeVisible(true)]
    public class AxTalletraThumbnail : AxHost
    {
        /// <summary>
        /// Null until AttachInterfaces casts the control to ITalletraThumbnail, and every wrapper
        /// below checks it first.
        /// </summary>
        private garvoZo.ITalletraThumbnail ocx;
        private AxTalletraThumbnailEventMulticaster eventMulticaster;
        private ConnectionPointCookie cookie;

        /// <summary>
        /// Same CLSID as the attribute, without braces.
        /// </summary>
        public AxTalletraThumbnail() : base("b5535a1b-d25b-4b3c-854f-94b12e284a4e")
        {
        }

        /// <summary>
        /// Returns the control's object untyped, as GetView does on the view host.
        /// </summary>
        public virtual object GetThumbnail()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("GetThumbnail", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetThumbnail();
        }

        /// <summary>
        /// The file name is passed as is. Whether it is accepted is shown only by the returned
        /// bool.
        /// </summary>
        public virtual bool Add(string fileName)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("Add", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Add(fileName);
        }

        /// <summary>
        /// pos is forwarded without bounds checking, so the control decides what an out-of-range
        /// position does.
        /// </summary>
        public virtual bool Insert(string fileName, int pos)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("Insert", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Insert(fileName, pos);
        }

        /// <summary>
        /// idx and bDel go straight to the control, and nothing here checks idx against GetCount.
        /// </summary>
        public virtual bool Remove(int idx, bool bDel)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("Remove", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Remove(idx, bDel);
        }

        /// <summary>
        /// bDel is passed through unchanged, as in Remove.
        /// </summary>
        public virtual bool Clear(bool bDel)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Clear(bDel);
        }

        /// <summary>
        /// The count reported by the control. Valid idx values for GetFileName, GetCheck and
        /// SetCheck depend on it.
        /// </summary>
        public virtual int GetCount()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetCount();
        }

        /// <summary>
        /// The string is marshalled back from COM and returned unchanged.
        /// </summary>
        public virtual string GetFileName(int idx)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("GetFileName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetFileName(idx);
        }

        /// <summary>
        /// Returns the control's selected index without interpreting it.
        /// </summary>
        public virtual int GetSelected()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("GetSelected", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetSelected();
        }

        public virtual bool SetLanguage(int langId)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetLanguage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetLanguage(langId);
        }

        /// <summary>
        /// menuId and flag are forwarded unchanged, and their meaning belongs to the control.
        /// </summary>
        public virtual bool SetMenuItem(int menuId, int flag)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetMenuItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetMenuItem(menuId, flag);
        }

        public virtual bool GetCheck(int idx)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("GetCheck", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetCheck(idx);
        }

        /// <summary>
        /// Sets the check state for one index, and GetCheck reads it back.
        /// </summary>
        public virtual bool SetCheck(int idx, bool bCheck)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("SetCheck", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.SetCheck(idx, bCheck);
        }

        /// <summary>
        /// The server address string and flag go to the control unvalidated. Any HTTP transfer is
        /// performed inside the control.
        /// </summary>
        public virtual bool HttpUploadCheckImage(string serverAddress, int flag)
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("HttpUploadCheckImage", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.HttpUploadCheckImage(serverAddress, flag);
        }

        /// <summary>
        /// Returns whatever string the control reports, without parsing.
        /// </summary>
        public virtual string GetHttpServerInfo()
        {
            if (this.ocx == null)
            {
                throw new InvalidActiveXStateException("GetHttpServerInfo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.GetHttpServerInfo();
        }

        /// <summary>
        /// Connects a sink that forwards no callbacks, so thumbnail events reach this object and go
        /// no further. As on the view host, any failure leaves cookie null.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                this.eventMulticaster = new AxTalletraThumbnailEventMulticaster(this);
                this.cookie = new ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(garvoZo._ITalletraThumbnailEvents));
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Silently absorbs a null cookie or a failed disconnect.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                this.cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// On a failed cast ocx stays null, and the first wrapper call throws
        /// InvalidActiveXStateException.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                this.ocx = (garvoZo.ITalletraThumbnail) base.GetOcx();
            }
            catch (Exception)
            {
            }
        }
    }

    /// <summary>
    /// Keeps only a reference to its parent and forwards nothing. It exists so CreateSink has an
    /// object implementing _ITalletraThumbnailEvents to connect.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxTalletraThumbnailEventMulticaster : garvoZo._ITalletraThumbnailEvents
    {
        private AxTalletraThumbnail parent;

        public AxTalletraThumbnailEventMulticaster(AxTalletraThumbnail parent)
        {
            this.parent = parent;
        }
    }

    /// <summary>
    /// Handler signature for VideoAttach. The sender is the AxTalletraView that owns the control.
    /// </summary>
    public delegate void _ITalletraViewEvents_VideoAttachEventHandler(object sender, _ITalletraViewEvents_VideoAttachEvent e);

    /// <summary>
    /// The sender is the AxTalletraView, because the multicaster passes its parent rather than
    /// itself.
    /// </summary>
    public delegate void _ITalletraViewEvents_ViewEventHandler(object sender, _ITalletraViewEvents_ViewEvent e);
}
