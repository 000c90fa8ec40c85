/*
 * Hosts an ActiveX print control in a Windows Forms form and exposes its COM properties, methods
 * and events as ordinary .NET members. AxHost creates the COM object from the class id, then calls
 * AttachInterfaces, which stores the typed interface in ocx. Every public property and method
 * except Font forwards to ocx, and throws InvalidActiveXStateException while ocx is still null.
 * Events flow the other way. CreateSink registers an AxCrystalPrintControlEventMulticaster on the
 * control's connection point, and the control calls its Finished and PrintingProgress methods.
 * Those methods wrap the arguments in event classes and raise the host's .NET events through
 * RaiseOnFinished and RaiseOnPrintingProgress, until DetachSink disconnects them.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using CrystalPrintControlLib;

namespace AxCrystalPrintControlLib 
{
    
    /// <summary>
    /// ActiveX Host for CrystalPrintControl
    /// </summary>
    [DefaultEvent("Finished")]
    [ClsidAttribute("{b7da1ca9-1ef8-4831-868a-a767093ea685}")]
    [DesignTimeVisible(true)]
    public class AxCrystalPrintControl : AxHost
    {
        
        /// <summary>
        /// OCX Interface 
        /// </summary>
        ICrystalPrintControl12 ocx;

        /// <summary>
        /// Receives the COM event callbacks and relays them to this control; it is set in
        /// CreateSink and stays null if creating the sink fails before the assignment.
        /// </summary>
        private AxCrystalPrintControlEventMulticaster eventMulticaster;

        /// <summary>
        /// Handle for the connection-point advise made in CreateSink; DetachSink calls Disconnect
        /// on it to stop event delivery, and it stays null when CreateSink failed before assigning
        /// it.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// The string passed to the base constructor is the class id AxHost uses to create the COM
        /// object; keep it in step with the ClsidAttribute on the class, which carries the same id.
        /// </summary>
        public AxCrystalPrintControl()
            : base("b7da1ca9-1ef8-4831-868a-a767093ea685")
        {
        }

        /// <summary>
        /// As with each pass-through property below, the DispId matches the member id on the COM
        /// interface. Hidden serialization keeps the designer from writing the value into generated
        /// form code, where reading it before ocx is set would throw.
        /// </summary>
        [DispId(1), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string URL
        {
            get
            {
                // ocx stays null until AttachInterfaces has stored the interface and its cast
                // succeeded, so an access before that, or after a failed cast, raises an exception
                // carrying the member name and the access kind instead of a
                // NullReferenceException.
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("URL", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The value comes straight from the COM call on every read; nothing is cached in
                // the wrapper.
                return ocx.URL;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("URL", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The value goes to the control unchanged, with no format or null check on this
                // side.
                ocx.URL = value;
            }
        }

        [DispId(2), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string PostbackData
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PostbackData", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PostbackData;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PostbackData", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PostbackData = value;
            }
        }

        [DispId(3), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Title
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Title", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Title;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Title", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Title = value;
            }
        }

        [DispId(4), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int MaxPageNumber
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MaxPageNumber", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MaxPageNumber;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MaxPageNumber", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.MaxPageNumber = value;
            }
        }

        /// <summary>
        /// Read-only here, with no setter offered. Each read asks the control again, so the result
        /// reflects its state at that moment.
        /// </summary>
        [DispId(14), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool IsBusy
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IsBusy", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IsBusy;
            }
        }

        /// <summary>
        /// Font uses the stock font dispatch id and, unlike the other properties, never throws when
        /// ocx is null; the base control keeps its own copy of the font.
        /// </summary>
        [DispId(-512), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [Browsable(true), Bindable(true)]
        [ComAliasName("stdole.IFontDisp")]
        public override System.Drawing.Font Font
        {
            get
            {
                // The control is read only when ocx exists and PropsValid reports the host can
                // query it; otherwise the getter returns base.Font, which is the last value
                // assigned or the inherited ambient font.
                if ((ocx != null) && PropsValid())
                {
                    return AxHost.GetFontFromIFont(ocx.Font);
                }
                return base.Font;
            }
            set
            {
                // Stored on the base first, so the getter fallback and Windows Forms layout see
                // the new font even when no COM object is attached.
                base.Font = value;
                if (ocx != null)
                {
                    // The managed Font is converted to an OLE IFont and cast to the dispatch
                    // interface the COM property takes; when ocx is null the value lives only in
                    // base.Font.
                    ocx.Font = ((stdole.IFontDisp)(AxHost.GetIFontFromFont(value)));
                }
            }
        }

        /// <summary>
        /// Orientation, paper size, duplex and paper source use enum types from the interop library
        /// and pass through unchanged; their members are defined there.
        /// </summary>
        [DispId(5), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual CRPaperOrientation PageOrientation
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PageOrientation", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PageOrientation;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PageOrientation", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PageOrientation = value;
            }
        }

        [DispId(6), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual CRPaperSize PaperSize
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PaperSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PaperSize;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PaperSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PaperSize = value;
            }
        }

        [DispId(7), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string PrinterDriverName
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PrinterDriverName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PrinterDriverName;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PrinterDriverName", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PrinterDriverName = value;
            }
        }

        /// <summary>
        /// UseDefaultPrinter, UseDefaultPrinterSettings, PrinterName and PrinterDriverName are
        /// separate COM properties; each setter forwards only its own value and does nothing to
        /// reconcile them.
        /// </summary>
        [DispId(8), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool UseDefaultPrinter
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("UseDefaultPrinter", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.UseDefaultPrinter;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("UseDefaultPrinter", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.UseDefaultPrinter = value;
            }
        }

        [DispId(9), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool UseDefaultPrinterSettings
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("UseDefaultPrinterSettings", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.UseDefaultPrinterSettings;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("UseDefaultPrinterSettings", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.UseDefaultPrinterSettings = value;
            }
        }

        /// <summary>
        /// Typed object because the COM property takes an untyped reference; the cast in the setter
        /// changes nothing, and whatever object is passed goes to the control as it is.
        /// </summary>
        [DispId(15), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual object DownloadHandler
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("DownloadHandler", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.DownloadHandler;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("DownloadHandler", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.DownloadHandler = ((object)(value));
            }
        }

        [DispId(10), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool IgnoreEPFLastPageFlag
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IgnoreEPFLastPageFlag", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IgnoreEPFLastPageFlag;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("IgnoreEPFLastPageFlag", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.IgnoreEPFLastPageFlag = value;
            }
        }

        [DispId(11), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool SendPostDataOnce
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SendPostDataOnce", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.SendPostDataOnce;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("SendPostDataOnce", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.SendPostDataOnce = value;
            }
        }

        [DispId(12), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string PrinterName
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PrinterName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PrinterName;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PrinterName", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PrinterName = value;
            }
        }

        /// <summary>
        /// Same untyped pass-through as DownloadHandler: the object is handed to the control
        /// without inspection.
        /// </summary>
        [DispId(17), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual object ReportContext
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ReportContext", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.ReportContext;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ReportContext", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.ReportContext = ((object)(value));
            }
        }

        [DispId(19), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual CrPrinterDuplexEnum PrinterDuplex
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PrinterDuplex", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PrinterDuplex;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PrinterDuplex", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PrinterDuplex = value;
            }
        }

        [DispId(20), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual CrPaperSourceEnum PaperSource
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PaperSource", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PaperSource;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PaperSource", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PaperSource = value;
            }
        }

        /// <summary>
        /// There is no range check on the managed side: zero, negative or very large copy counts go
        /// straight to the control, which decides how to treat them.
        /// </summary>
        [DispId(21), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int NumberofCopies
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("NumberofCopies", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.NumberofCopies;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("NumberofCopies", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.NumberofCopies = value;
            }
        }

        [DispId(22), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Collated
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Collated", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Collated;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Collated", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Collated = value;
            }
        }

        /// <summary>
        /// Width and length are 16-bit values. A caller holding an int must cast explicitly, and an
        /// unchecked cast wraps, so (short)40000 arrives as -25536.
        /// </summary>
        [DispId(23), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short PaperWidth
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PaperWidth", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PaperWidth;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PaperWidth", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PaperWidth = value;
            }
        }

        [DispId(24), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short PaperLength
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PaperLength", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PaperLength;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PaperLength", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PaperLength = value;
            }
        }

        /// <summary>
        /// Unsigned to match the COM type; the value is forwarded as it is, zero included.
        /// </summary>
        [DispId(25), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual uint LocaleID
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LocaleID", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LocaleID;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LocaleID", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.LocaleID = value;
            }
        }

        /// <summary>
        /// BinValue and BinName are distinct COM properties; setting one here does not touch the
        /// other.
        /// </summary>
        [DispId(28), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short BinValue
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BinValue", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.BinValue;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BinValue", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.BinValue = value;
            }
        }

        [DispId(29), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string BinName
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BinName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.BinName;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("BinName", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.BinName = value;
            }
        }

        /// <summary>
        /// A plain string pass-through, with no format check made on this side.
        /// </summary>
        [DispId(30), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ServerResourceVersion
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ServerResourceVersion", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.ServerResourceVersion;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ServerResourceVersion", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.ServerResourceVersion = value;
            }
        }

        /// <summary>
        /// Occurs when the control reports that printing has finished.
        /// </summary>
        public event _ICrystalPrintControlEvents_FinishedEventHandler Finished;

        /// <summary>
        /// Occurs when the control reports printing progress for a page.
        /// </summary>
        public event _ICrystalPrintControlEvents_PrintingProgressEventHandler PrintingProgress;

        /// <summary>
        /// Only forwards the call. Whether a running job stops, and whether Finished is raised
        /// afterwards, is up to the control.
        /// </summary>
        public virtual void CancelPrinting()
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("CancelPrinting", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.CancelPrinting();
        }

        public virtual void PrintReport()
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("PrintReport", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PrintReport();
        }

        /// <summary>
        /// Both page numbers are forwarded unchecked; a start greater than the end, zero or
        /// negative values are not rejected on this side.
        /// </summary>
        public virtual void SetPageRange(int startPage, int endPage)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("SetPageRange", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetPageRange(startPage, endPage);
        }

        /// <summary>
        /// Returns the array just as the COM call produced it. The element type is not fixed at
        /// compile time, so callers cast the elements themselves.
        /// </summary>
        public virtual System.Array GetAvailableBins(string pPrinterName)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("GetAvailableBins", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The local only holds the result; no copy or conversion happens before it is
            // returned.
            System.Array returnValue = ocx.GetAvailableBins(pPrinterName);
            return returnValue;
        }

        /// <summary>
        /// Same pattern as GetAvailableBins: the printer name is forwarded and the COM array is
        /// returned unchanged.
        /// </summary>
        public virtual System.Array GetAvailableBinNames(string pPrinterName)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("GetAvailableBinNames", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            System.Array returnValue = ocx.GetAvailableBinNames(pPrinterName);
            return returnValue;
        }

        /// <summary>
        /// Only forwards the call, so the control itself decides any dialog and its result.
        /// </summary>
        public virtual void PrintReportWithDialog()
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("PrintReportWithDialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PrintReportWithDialog();
        }


        /// <summary>
        /// AxHost calls this to set up event delivery. It uses ocx, so the connection can only
        /// succeed once AttachInterfaces has stored the interface. Any exception is swallowed,
        /// which leaves Finished and PrintingProgress never firing.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                // The multicaster gets this control as its parent, so its callbacks can raise the
                // .NET events here.
                eventMulticaster = new AxCrystalPrintControlEventMulticaster(this);
                // Advises the multicaster on the control's connection point for
                // _ICrystalPrintControlEvents; the returned cookie is what DetachSink needs to
                // unadvise.
                cookie = new ConnectionPointCookie(ocx, eventMulticaster, typeof(_ICrystalPrintControlEvents));
            }
            catch (System.Exception )
            {
            }
        }

        /// <summary>
        /// AxHost calls this to drop the event connection. If cookie is null because CreateSink
        /// failed, the resulting exception is caught here, so detaching never lets an exception
        /// escape.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                cookie.Disconnect();
            }
            catch (System.Exception )
            {
            }
        }
        
        /// <summary>
        /// Casts the raw object from GetOcx to ICrystalPrintControl12. If the control does not
        /// implement that interface, the cast throws, the exception is swallowed and ocx stays
        /// null. Later member calls then raise InvalidActiveXStateException instead of failing
        /// here.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                ocx = ((ICrystalPrintControl12)(GetOcx()));
            }
            catch (System.Exception )
            {
            }
        }
        
        /// <summary>
        /// The multicaster calls this for each Finished callback. The null check skips raising when
        /// no handler is attached, and the sender passed in is this host control, not the COM
        /// object.
        /// </summary>
        internal void RaiseOnFinished(object sender, _ICrystalPrintControlEvents_FinishedEvent e)
        {
            if (Finished != null)
            {
                Finished(sender, e);
            }
        }
        
        /// <summary>
        /// Same relay for progress: each callback from the control raises at most one
        /// PrintingProgress event, carrying the page number it reported.
        /// </summary>
        internal void RaiseOnPrintingProgress(object sender, _ICrystalPrintControlEvents_PrintingProgressEvent e)
        {
            if (PrintingProgress != null)
            {
                PrintingProgress(sender, e);
            }
        }
    }

    #region _ICrystalPrintControlEvents_FinishedEvent

    /// <summary>
    /// A mutable holder whose public fields are copied straight from the COM callback, so handlers
    /// can read or overwrite them. The meaning of the status codes is defined by the control, not
    /// here.
    /// </summary>
    public class _ICrystalPrintControlEvents_FinishedEvent
    {
        public int status;
        public string statusText;

        public _ICrystalPrintControlEvents_FinishedEvent(int status, string statusText)
        {
            this.status = status;
            this.statusText = statusText;
        }
    }

    #endregion
    
    #region _ICrystalPrintControlEvents_PrintingProgressEvent

    /// <summary>
    /// Carries the single page number from one PrintingProgress callback.
    /// </summary>
    public class _ICrystalPrintControlEvents_PrintingProgressEvent
    {
        public int pageNumber;

        public _ICrystalPrintControlEvents_PrintingProgressEvent(int pageNumber)
        {
            this.pageNumber = pageNumber;
        }
    }

    #endregion
    
    /// <summary>
    /// ClassInterfaceType.None keeps COM from generating a class interface, so the control sees
    /// this object only through _ICrystalPrintControlEvents, the interface it calls back on.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxCrystalPrintControlEventMulticaster : 
        _ICrystalPrintControlEvents
    {
        /// <summary>
        /// The host to relay events to; it is fixed at construction and never changed.
        /// </summary>
        private AxCrystalPrintControl parent;

        public AxCrystalPrintControlEventMulticaster(AxCrystalPrintControl parent)
        {
            this.parent = parent;
        }

        /// <summary>
        /// The control invokes this through the connection point. It wraps both arguments in a
        /// FinishedEvent and passes parent as the sender; with no handler attached, the event
        /// object is still built and then dropped in RaiseOnFinished.
        /// </summary>
        public virtual void Finished(int status, string statusText)
        {
            _ICrystalPrintControlEvents_FinishedEvent e = new _ICrystalPrintControlEvents_FinishedEvent(status, statusText);
            parent.RaiseOnFinished(parent, e);
        }

        /// <summary>
        /// For example, a callback with pageNumber 3 reaches handlers as e.pageNumber == 3, with
        /// the host control as sender.
        /// </summary>
        public virtual void PrintingProgress(int pageNumber)
        {
            _ICrystalPrintControlEvents_PrintingProgressEvent e = new _ICrystalPrintControlEvents_PrintingProgressEvent(pageNumber);
            parent.RaiseOnPrintingProgress(parent, e);
        }
    }
    
    /// <summary>
    /// Handles the Finished event.
    /// </summary>
    public delegate void _ICrystalPrintControlEvents_FinishedEventHandler(object sender, _ICrystalPrintControlEvents_FinishedEvent e);
    /// <summary>
    /// Handles the PrintingProgress event.
    /// </summary>
    public delegate void _ICrystalPrintControlEvents_PrintingProgressEventHandler(object sender, _ICrystalPrintControlEvents_PrintingProgressEvent e);
}
