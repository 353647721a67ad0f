/*
 * Receives callbacks through the _IChilkatFtp2Events interface and relays each one to its matching
 * public delegate field, with one field per interface method. When a callback's delegate is null,
 * the method does nothing, and any ref argument keeps the value the caller passed in. Where the
 * interface passes a ref int, the delegate receives it as out. The handler therefore never sees
 * the incoming value and must assign a new one. The delegate fields are public and start out null,
 * so whoever holds the sink must fill them in before events arrive.
 */
namespace CHILKATFTP2Lib {
    /// <summary>
    /// ClassInterfaceType.None exposes only the implemented event interface to COM, with no
    /// generated class interface. FHidden marks the type as hidden in type library browsers.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _IChilkatFtp2Events_SinkHelper : _IChilkatFtp2Events {
        public _IChilkatFtp2Events_PutProgressEventHandler m_PutProgressDelegate;
        
        public _IChilkatFtp2Events_GetProgressEventHandler m_GetProgressDelegate;
        
        public _IChilkatFtp2Events_AbortCheckEventHandler m_AbortCheckDelegate;
        
        public _IChilkatFtp2Events_BeginDownloadFileEventHandler m_BeginDownloadFileDelegate;
        
        public _IChilkatFtp2Events_EndDownloadFileEventHandler m_EndDownloadFileDelegate;
        
        public _IChilkatFtp2Events_VerifyDownloadDirEventHandler m_VerifyDownloadDirDelegate;
        
        public _IChilkatFtp2Events_BeginUploadFileEventHandler m_BeginUploadFileDelegate;
        
        public _IChilkatFtp2Events_EndUploadFileEventHandler m_EndUploadFileDelegate;
        
        public _IChilkatFtp2Events_VerifyUploadDirEventHandler m_VerifyUploadDirDelegate;
        
        public _IChilkatFtp2Events_VerifyDeleteDirEventHandler m_VerifyDeleteDirDelegate;
        
        public _IChilkatFtp2Events_VerifyDeleteFileEventHandler m_VerifyDeleteFileDelegate;
        
        public _IChilkatFtp2Events_UploadRateEventHandler m_UploadRateDelegate;
        
        public _IChilkatFtp2Events_DownloadRateEventHandler m_DownloadRateDelegate;
        
        public _IChilkatFtp2Events_ProgressInfoEventHandler m_ProgressInfoDelegate;
        
        /// <summary>
        /// A public int that the constructor sets to zero. No other member of this class reads or
        /// writes it.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// percentDone is forwarded unchanged, with no range check here. GetProgress works the same
        /// way.
        /// </summary>
        public void PutProgress(int percentDone) {
            if ((this.m_PutProgressDelegate != null)) {
                this.m_PutProgressDelegate(percentDone);
                return;
            }
        }
        
        public void GetProgress(int percentDone) {
            if ((this.m_GetProgressDelegate != null)) {
                this.m_GetProgressDelegate(percentDone);
                return;
            }
        }
        
        /// <summary>
        /// When a delegate is set, whatever it assigns to abort replaces the caller's value. For
        /// example, a handler that writes 1 turns an incoming 0 into 1. With no delegate, abort
        /// keeps its incoming value.
        /// </summary>
        public void AbortCheck(ref int abort) {
            if ((this.m_AbortCheckDelegate != null)) {
                this.m_AbortCheckDelegate(out abort);
                return;
            }
        }
        
        /// <summary>
        /// Uses the same ref-to-out pattern as AbortCheck: a set delegate must assign skip, which
        /// overwrites the caller's value. BeginUploadFile, VerifyDownloadDir, VerifyUploadDir,
        /// VerifyDeleteDir and VerifyDeleteFile behave the same way.
        /// </summary>
        public void BeginDownloadFile(string path, ref int skip) {
            if ((this.m_BeginDownloadFileDelegate != null)) {
                this.m_BeginDownloadFileDelegate(path, out skip);
                return;
            }
        }
        
        /// <summary>
        /// path and numBytes are forwarded as they are. Because numBytes is an int, it cannot carry
        /// a count above int.MaxValue.
        /// </summary>
        public void EndDownloadFile(string path, int numBytes) {
            if ((this.m_EndDownloadFileDelegate != null)) {
                this.m_EndDownloadFileDelegate(path, numBytes);
                return;
            }
        }
        
        public void VerifyDownloadDir(string path, ref int skip) {
            if ((this.m_VerifyDownloadDirDelegate != null)) {
                this.m_VerifyDownloadDirDelegate(path, out skip);
                return;
            }
        }
        
        public void BeginUploadFile(string path, ref int skip) {
            if ((this.m_BeginUploadFileDelegate != null)) {
                this.m_BeginUploadFileDelegate(path, out skip);
                return;
            }
        }
        
        public void EndUploadFile(string path, int numBytes) {
            if ((this.m_EndUploadFileDelegate != null)) {
                this.m_EndUploadFileDelegate(path, numBytes);
                return;
            }
        }
        
        public void VerifyUploadDir(string path, ref int skip) {
            if ((this.m_VerifyUploadDirDelegate != null)) {
                this.m_VerifyUploadDirDelegate(path, out skip);
                return;
            }
        }
        
        public void VerifyDeleteDir(string path, ref int skip) {
            if ((this.m_VerifyDeleteDirDelegate != null)) {
                this.m_VerifyDeleteDirDelegate(path, out skip);
                return;
            }
        }
        
        public void VerifyDeleteFile(string path, ref int skip) {
            if ((this.m_VerifyDeleteFileDelegate != null)) {
                this.m_VerifyDeleteFileDelegate(path, out skip);
                return;
            }
        }
        
        /// <summary>
        /// byteCount and bytesPerSec pass through untouched. No rate is computed here; the handler
        /// gets exactly what the caller reported.
        /// </summary>
        public void UploadRate(int byteCount, int bytesPerSec) {
            if ((this.m_UploadRateDelegate != null)) {
                this.m_UploadRateDelegate(byteCount, bytesPerSec);
                return;
            }
        }
        
        public void DownloadRate(int byteCount, int bytesPerSec) {
            if ((this.m_DownloadRateDelegate != null)) {
                this.m_DownloadRateDelegate(byteCount, bytesPerSec);
                return;
            }
        }
        
        /// <summary>
        /// Forwards a name/value pair of strings unchanged. Neither string is checked for null
        /// before the delegate sees it.
        /// </summary>
        public void ProgressInfo(string name, string value) {
            if ((this.m_ProgressInfoDelegate != null)) {
                this.m_ProgressInfoDelegate(name, value);
                return;
            }
        }
        /// <summary>
        /// Sets every delegate to null and the cookie to zero, the same values C# already gives
        /// these fields by default. Because the constructor is internal, code outside this assembly
        /// cannot create a sink.
        /// </summary>
        internal _IChilkatFtp2Events_SinkHelper() {
            this.m_dwCookie = 0;
            this.m_PutProgressDelegate = null;
            this.m_GetProgressDelegate = null;
            this.m_AbortCheckDelegate = null;
            this.m_BeginDownloadFileDelegate = null;
            this.m_EndDownloadFileDelegate = null;
            this.m_VerifyDownloadDirDelegate = null;
            this.m_BeginUploadFileDelegate = null;
            this.m_EndUploadFileDelegate = null;
            this.m_VerifyUploadDirDelegate = null;
            this.m_VerifyDeleteDirDelegate = null;
            this.m_VerifyDeleteFileDelegate = null;
            this.m_UploadRateDelegate = null;
            this.m_DownloadRateDelegate = null;
            this.m_ProgressInfoDelegate = null;
        }
    }
}
