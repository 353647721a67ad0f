namespace CHILKATFTP2Lib {
    using System.Runtime.InteropServices;

    /// <summary>
    /// The source (event) interface of the component: the callbacks it makes while it works.
    /// The seven callbacks that ask the application something pass their answer back by ref.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _IChilkatFtp2Events {
        void PutProgress(int percentDone);
        void GetProgress(int percentDone);
        void AbortCheck(ref int abort);
        void BeginDownloadFile(string path, ref int skip);
        void EndDownloadFile(string path, int numBytes);
        void VerifyDownloadDir(string path, ref int skip);
        void BeginUploadFile(string path, ref int skip);
        void EndUploadFile(string path, int numBytes);
        void VerifyUploadDir(string path, ref int skip);
        void VerifyDeleteDir(string path, ref int skip);
        void VerifyDeleteFile(string path, ref int skip);
        void UploadRate(int byteCount, int bytesPerSec);
        void DownloadRate(int byteCount, int bytesPerSec);
        void ProgressInfo(string name, string value);
    }

    public delegate void _IChilkatFtp2Events_PutProgressEventHandler(int percentDone);
    public delegate void _IChilkatFtp2Events_GetProgressEventHandler(int percentDone);
    public delegate void _IChilkatFtp2Events_AbortCheckEventHandler(out int abort);
    public delegate void _IChilkatFtp2Events_BeginDownloadFileEventHandler(string path, out int skip);
    public delegate void _IChilkatFtp2Events_EndDownloadFileEventHandler(string path, int numBytes);
    public delegate void _IChilkatFtp2Events_VerifyDownloadDirEventHandler(string path, out int skip);
    public delegate void _IChilkatFtp2Events_BeginUploadFileEventHandler(string path, out int skip);
    public delegate void _IChilkatFtp2Events_EndUploadFileEventHandler(string path, int numBytes);
    public delegate void _IChilkatFtp2Events_VerifyUploadDirEventHandler(string path, out int skip);
    public delegate void _IChilkatFtp2Events_VerifyDeleteDirEventHandler(string path, out int skip);
    public delegate void _IChilkatFtp2Events_VerifyDeleteFileEventHandler(string path, out int skip);
    public delegate void _IChilkatFtp2Events_UploadRateEventHandler(int byteCount, int bytesPerSec);
    public delegate void _IChilkatFtp2Events_DownloadRateEventHandler(int byteCount, int bytesPerSec);
    public delegate void _IChilkatFtp2Events_ProgressInfoEventHandler(string name, string value);

    /// <summary>
    /// The events side of the coclass. ChilkatFtp2Class declares no managed events, so this holds none;
    /// the callbacks reach .NET through the SinkHelper's delegates.
    /// </summary>
    [ComVisible(false)]
    public interface _IChilkatFtp2Events_Event {
    }

    /// <summary>
    /// The coclass interface: the default interface together with its events, created as ChilkatFtp2Class.
    /// </summary>
    [ComImport]
    [Guid("3E8AF58B-F390-4C4F-8414-657DF41D90BE")]
    [CoClass(typeof(ChilkatFtp2Class))]
    public interface ChilkatFtp2 : IChilkatFtp2, _IChilkatFtp2Events_Event {
    }

    /// <summary>A certificate object of the component; only passed through here.</summary>
    public interface IChilkatCert {
    }

    /// <summary>A date-time object of the component; only passed through here.</summary>
    public interface ICkDateTime {
    }
}
