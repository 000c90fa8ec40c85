// A stand-in for the COM interop assembly of the Crystal print control, which this machine cannot
// host (no COM here). It holds only the members that AxInterop.CrystalPrintControlLib.cs calls or
// implements, typed as the wrapper uses them; the dispatch ids are the ones the wrapper declares.
using System.Runtime.InteropServices;

namespace CrystalPrintControlLib
{
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface ICrystalPrintControl12
    {
        [DispId(1)] string URL { get; set; }
        [DispId(2)] string PostbackData { get; set; }
        [DispId(3)] string Title { get; set; }
        [DispId(4)] int MaxPageNumber { get; set; }
        [DispId(14)] bool IsBusy { get; }
        [DispId(-512)] stdole.IFontDisp Font { get; set; }
        [DispId(5)] CRPaperOrientation PageOrientation { get; set; }
        [DispId(6)] CRPaperSize PaperSize { get; set; }
        [DispId(7)] string PrinterDriverName { get; set; }
        [DispId(8)] bool UseDefaultPrinter { get; set; }
        [DispId(9)] bool UseDefaultPrinterSettings { get; set; }
        [DispId(15)] object DownloadHandler { get; set; }
        [DispId(10)] bool IgnoreEPFLastPageFlag { get; set; }
        [DispId(11)] bool SendPostDataOnce { get; set; }
        [DispId(12)] string PrinterName { get; set; }
        [DispId(17)] object ReportContext { get; set; }
        [DispId(19)] CrPrinterDuplexEnum PrinterDuplex { get; set; }
        [DispId(20)] CrPaperSourceEnum PaperSource { get; set; }
        [DispId(21)] int NumberofCopies { get; set; }
        [DispId(22)] bool Collated { get; set; }
        [DispId(23)] short PaperWidth { get; set; }
        [DispId(24)] short PaperLength { get; set; }
        [DispId(25)] uint LocaleID { get; set; }
        [DispId(28)] short BinValue { get; set; }
        [DispId(29)] string BinName { get; set; }
        [DispId(30)] string ServerResourceVersion { get; set; }

        void CancelPrinting();
        void PrintReport();
        void SetPageRange(int startPage, int endPage);
        System.Array GetAvailableBins(string pPrinterName);
        System.Array GetAvailableBinNames(string pPrinterName);
        void PrintReportWithDialog();
    }

    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _ICrystalPrintControlEvents
    {
        void Finished(int status, string statusText);
        void PrintingProgress(int pageNumber);
    }

    // The wrapper names these types but none of their values.
    public enum CRPaperOrientation { }
    public enum CRPaperSize { }
    public enum CrPrinterDuplexEnum { }
    public enum CrPaperSourceEnum { }
}
