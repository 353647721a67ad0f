/*
 * Hosts the FTP ActiveX control inside a Windows Forms AxHost and gives .NET code one event for
 * each callback of the component. Each callback reaches its handlers through an internal Raise
 * method. That method forwards one event object to every subscriber, so the caller can read back
 * any answer a handler writes into it, such as a skip or abort flag.
 */
using System.Windows.Forms;

namespace AxCHILKATFTP2Lib
{
	/// <summary>
	/// The ActiveX wrapper of the FTP component. Its events are raised by AxChilkatFtp2EventMulticaster,
	/// which receives the component's callbacks and passes each as an event object to the On* event here.
	/// </summary>
	[AxHost.Clsid("{302124C4-30A0-484A-9C7A-B51D5BA5306B}")]
	public class AxChilkatFtp2 : AxHost
	{
		/// <summary>
		/// The base constructor gets the same class id as the Clsid attribute, and AxHost uses it
		/// to create the ActiveX control.
		/// </summary>
		public AxChilkatFtp2() : base("302124C4-30A0-484A-9C7A-B51D5BA5306B")
		{
		}

		/// <summary>
		/// Subscribers get a sender and an event object. Only the internal Raise methods below fire
		/// these events.
		/// </summary>
		public event _IChilkatFtp2Events_PutProgressEventHandler OnPutProgress;
		public event _IChilkatFtp2Events_GetProgressEventHandler OnGetProgress;
		public event _IChilkatFtp2Events_AbortCheckEventHandler OnAbortCheck;
		public event _IChilkatFtp2Events_BeginDownloadFileEventHandler OnBeginDownloadFile;
		public event _IChilkatFtp2Events_EndDownloadFileEventHandler OnEndDownloadFile;
		public event _IChilkatFtp2Events_VerifyDownloadDirEventHandler OnVerifyDownloadDir;
		public event _IChilkatFtp2Events_BeginUploadFileEventHandler OnBeginUploadFile;
		public event _IChilkatFtp2Events_EndUploadFileEventHandler OnEndUploadFile;
		public event _IChilkatFtp2Events_VerifyUploadDirEventHandler OnVerifyUploadDir;
		public event _IChilkatFtp2Events_VerifyDeleteDirEventHandler OnVerifyDeleteDir;
		public event _IChilkatFtp2Events_VerifyDeleteFileEventHandler OnVerifyDeleteFile;
		public event _IChilkatFtp2Events_UploadRateEventHandler OnUploadRateEvent;
		public event _IChilkatFtp2Events_DownloadRateEventHandler OnDownloadRateEvent;
		public event _IChilkatFtp2Events_ProgressInfoEventHandler OnProgressInfo;

		/// <summary>
		/// These methods are internal, so only code in this assembly, such as the multicaster, can
		/// raise the events. With no subscriber the ?. call does nothing and the event object stays
		/// as the caller built it. With several subscribers, each handler gets the same object in
		/// subscription order, so the last one to set an answer wins.
		/// </summary>
		internal void RaiseOnPutProgress(object sender, _IChilkatFtp2Events_PutProgressEvent e) { OnPutProgress?.Invoke(sender, e); }
		internal void RaiseOnGetProgress(object sender, _IChilkatFtp2Events_GetProgressEvent e) { OnGetProgress?.Invoke(sender, e); }
		internal void RaiseOnAbortCheck(object sender, _IChilkatFtp2Events_AbortCheckEvent e) { OnAbortCheck?.Invoke(sender, e); }
		internal void RaiseOnBeginDownloadFile(object sender, _IChilkatFtp2Events_BeginDownloadFileEvent e) { OnBeginDownloadFile?.Invoke(sender, e); }
		internal void RaiseOnEndDownloadFile(object sender, _IChilkatFtp2Events_EndDownloadFileEvent e) { OnEndDownloadFile?.Invoke(sender, e); }
		internal void RaiseOnVerifyDownloadDir(object sender, _IChilkatFtp2Events_VerifyDownloadDirEvent e) { OnVerifyDownloadDir?.Invoke(sender, e); }
		internal void RaiseOnBeginUploadFile(object sender, _IChilkatFtp2Events_BeginUploadFileEvent e) { OnBeginUploadFile?.Invoke(sender, e); }
		internal void RaiseOnEndUploadFile(object sender, _IChilkatFtp2Events_EndUploadFileEvent e) { OnEndUploadFile?.Invoke(sender, e); }
		internal void RaiseOnVerifyUploadDir(object sender, _IChilkatFtp2Events_VerifyUploadDirEvent e) { OnVerifyUploadDir?.Invoke(sender, e); }
		internal void RaiseOnVerifyDeleteDir(object sender, _IChilkatFtp2Events_VerifyDeleteDirEvent e) { OnVerifyDeleteDir?.Invoke(sender, e); }
		internal void RaiseOnVerifyDeleteFile(object sender, _IChilkatFtp2Events_VerifyDeleteFileEvent e) { OnVerifyDeleteFile?.Invoke(sender, e); }
		internal void RaiseOnUploadRateEvent(object sender, _IChilkatFtp2Events_UploadRateEvent e) { OnUploadRateEvent?.Invoke(sender, e); }
		internal void RaiseOnDownloadRateEvent(object sender, _IChilkatFtp2Events_DownloadRateEvent e) { OnDownloadRateEvent?.Invoke(sender, e); }
		internal void RaiseOnProgressInfo(object sender, _IChilkatFtp2Events_ProgressInfoEvent e) { OnProgressInfo?.Invoke(sender, e); }
	}
}
