using System.Runtime.InteropServices;

namespace AxCHILKATFTP2Lib
{
	/// <summary>
	///This delegate is called periodically to notify of put progress (percent done sending).
	/// </summary>
	public class _IChilkatFtp2Events_PutProgressEvent
	{
		/// <summary>
		///Percent done (values are from 0 to 100).
		/// accessed by pctDone
		/// </summary>
		public int pctDone;

		/// <summary>_IChilkatFtp2Events_PutProgressEvent Constructor</summary>
		public _IChilkatFtp2Events_PutProgressEvent (int pctDone)
		{
			// Stored as received; the 0 to 100 range is what the component sends, and nothing here
			// enforces it.
			this.pctDone = pctDone;
		}
	}

	/// <summary>
	///This delegate is called periodically to notify of get progress (percent done receiving).
	/// </summary>
	public class _IChilkatFtp2Events_GetProgressEvent
	{
		/// <summary>
		///Percent done (values are from 0 to 100).
		/// accessed by pctDone
		/// </summary>
		public int pctDone;

		/// <summary>_IChilkatFtp2Events_GetProgressEvent Constructor</summary>
		public _IChilkatFtp2Events_GetProgressEvent (int pctDone)
		{
			// Stored as received; the 0 to 100 range is what the component sends, and nothing here
			// enforces it.
			this.pctDone = pctDone;
		}
	}

	/// <summary>
	///The OnAbortCheck event is called periodically. An application may
	///set the abort parameter to non-zero to cause the current upload or download
	///to abort.
	/// </summary>
	public class _IChilkatFtp2Events_AbortCheckEvent
	{
		/// <summary>
		///Initially 0, the application sets the value to 1 to cause the on-going
		///upload or download to abort.
		/// accessed by abort
		/// </summary>
		public int abort;

		/// <summary> _IChilkatFtp2Events_AbortCheckEvent Constructor</summary>
		public _IChilkatFtp2Events_AbortCheckEvent ()
		{
		}
	}

	/// <summary>
	///Fired at the start of a downloaded
	///file. Applications can set the skip argument to non-zero to cause the
	///download to be skipped.
	/// </summary>
	public class _IChilkatFtp2Events_BeginDownloadFileEvent
	{
		/// <summary>
		///Path of the remote file.
		/// accessed by path
		/// </summary>
		public string path;

		/// <summary>
		///Initially 0, the application can set this value to non-zero to
		///cause a file to be skipped (i.e. not downloaded).
		/// accessed by skip
		/// </summary>
		public int skip;

		/// <summary>_IChilkatFtp2Events_BeginDownloadFileEvent Constructor</summary>
		public _IChilkatFtp2Events_BeginDownloadFileEvent (string path)
		{
			// Only the path is set here; skip stays 0 until a handler changes it, and the
			// multicaster reads it back after raising the event.
			this.path = path;
		}
	}

	/// <summary>
	///Fired at the end of a downloaded file.
	/// </summary>
	public class _IChilkatFtp2Events_EndDownloadFileEvent
	{
		/// <summary>
		///The remote file path.
		/// accessed by path
		/// </summary>
		public string path;

		/// <summary>
		///The number of bytes downloaded. The file size may be checked to verify
		///that this equals the size of the original file.
		/// accessed by numBytes
		/// </summary>
		public int numBytes;

		/// <summary>_IChilkatFtp2Events_EndDownloadFileEvent Constructor</summary>
		public _IChilkatFtp2Events_EndDownloadFileEvent (string path, int numBytes)
		{
			this.path = path;
			// The byte count is an int, so it cannot hold sizes beyond the 32-bit signed range.
			this.numBytes = numBytes;
		}
	}

	/// <summary>
	///Called during recursive downloads..
	///fired immediately after downloading a directory. If skip == 0, the directory
	///is verified to exist in the receiving directory on the local disk.
	///An application may skip verification by setting it to 1.
	///Note: This event is only fired during recursive downloads.
	/// </summary>
	public class _IChilkatFtp2Events_VerifyDownloadDirEvent
	{
		/// <summary>
		///Path of the directory.
		/// accessed by path
		/// </summary>
		public string path;

		/// <summary>
		///Initially 0. May be set by the called to 1 to prevents Chilkat from ensuring
		///the directory exists. The default behavior is for Chilkat to create the
		///local directory if it does not already exist.
		/// accessed by skip
		/// </summary>
		public int skip;

		/// <summary>_IChilkatFtp2Events_VerifyDownloadDirEvent Constructor</summary>
		public _IChilkatFtp2Events_VerifyDownloadDirEvent (string path)
		{
			// skip is left at 0 so the component's default of making sure the local directory
			// exists holds unless a handler sets 1.
			this.path = path;
		}
	}

	/// <summary>
	///Called at the start of uploading a file in a recursive PutDir method call.
	///Fired during recursive uploads on each file immediately before uploading.
	///Note: This event is only fired during recursive uploads.
	/// </summary>
	public class _IChilkatFtp2Events_BeginUploadFileEvent
	{
		/// <summary>
		///The complete file path.
		/// accessed by path
		/// </summary>
		public string path;

		/// <summary>
		///Initially 0, may be set by the caller to skip (i.e. not upload) this file.
		/// accessed by skip
		/// </summary>
		public int skip;

		/// <summary>_IChilkatFtp2Events_BeginUploadFileEvent Constructor</summary>
		public _IChilkatFtp2Events_BeginUploadFileEvent (string path)
		{
			// skip is not a constructor argument, so it always starts at 0 and only a handler can
			// change it.
			this.path = path;
		}
	}

	/// <summary>
	///Called at the end of uploading a file.
	/// </summary>
	public class _IChilkatFtp2Events_EndUploadFileEvent
	{
		/// <summary>
		///The file path.
		/// accessed by path
		/// </summary>
		public string path;

		/// <summary>
		///The number of bytes uploaded.
		/// accessed by numBytes
		/// </summary>
		public int numBytes;

		/// <summary>_IChilkatFtp2Events_EndUploadFileEvent Constructor</summary>
		public _IChilkatFtp2Events_EndUploadFileEvent (string path, int numBytes)
		{
			this.path = path;
			this.numBytes = numBytes;
		}
	}

	/// <summary>
	///Fired during recursive PutDir once per remote directory
	///immediately before entering the directory.
	///Note: This event is only fired during recursive uploads.
	/// </summary>
	public class _IChilkatFtp2Events_VerifyUploadDirEvent
	{
		/// <summary>
		///The remote directory path.
		/// accessed by path
		/// </summary>
		public string path;

		/// <summary>
		///Initially 0, may be set by the caller to skip (i.e. not upload) this directory.
		/// accessed by skip
		/// </summary>
		public int skip;

		/// <summary>_IChilkatFtp2Events_VerifyUploadDirEvent Constructor</summary>
		public _IChilkatFtp2Events_VerifyUploadDirEvent (string path)
		{
			// skip starts at 0, so the directory is uploaded unless a handler sets a non-zero
			// value.
			this.path = path;
		}
	}

	/// <summary>
	///Fired immediately before a remote directory is deleted in a recursive DeleteTree method call.
	///Note: This event is only fired during recursive operations such as DeleteTree.
	/// </summary>
	public class _IChilkatFtp2Events_VerifyDeleteDirEvent
	{
		/// <summary>
		///The remote directory path.
		/// accessed by path
		/// </summary>
		public string path;

		/// <summary>
		///Initially 0, may be set by the caller to skip (i.e. not delete) this directory.
		/// accessed by skip
		/// </summary>
		public int skip;

		/// <summary>_IChilkatFtp2Events_VerifyDeleteDirEvent Constructor</summary>
		public _IChilkatFtp2Events_VerifyDeleteDirEvent (string path)
		{
			// skip starts at 0, so the directory is deleted unless a handler sets a non-zero
			// value.
			this.path = path;
		}
	}

	/// <summary>
	///Fired on each remote file before the file is deleted.
	///Note: This event is only fired during recursive deletes.
	/// </summary>
	public class _IChilkatFtp2Events_VerifyDeleteFileEvent
	{
		/// <summary>
		///The remote file path.
		/// accessed by path
		/// </summary>
		public string path;

		/// <summary>
		///Initially 0, may be set by the caller to skip (i.e. not delete) this file.
		/// accessed by skip
		/// </summary>
		public int skip;

		/// <summary>_IChilkatFtp2Events_VerifyDeleteFileEvent Constructor</summary>
		public _IChilkatFtp2Events_VerifyDeleteFileEvent (string path)
		{
			// skip starts at 0, so the file is deleted unless a handler sets a non-zero value.
			this.path = path;
		}
	}

	/// <summary>
	///Called once per second (approximately) during an upload with the number
	///of bytes uploaded and the average upload rate.
	/// </summary>
	public class _IChilkatFtp2Events_UploadRateEvent
	{
		/// <summary>
		///Running count of number of uploaded bytes.
		/// accessed by byteCount
		/// </summary>
		public int byteCount;

		/// <summary>
		///Average upload speed in bytes/second.
		/// accessed by bytesPerSec
		/// </summary>
		public int bytesPerSec;

		/// <summary>_IChilkatFtp2Events_UploadRateEvent Constructor</summary>
		public _IChilkatFtp2Events_UploadRateEvent (int byteCount, int bytesPerSec)
		{
			this.byteCount = byteCount;
			this.bytesPerSec = bytesPerSec;
		}
	}

	/// <summary>
	///Called once per second (approximately) during a download with the
	///number of bytes downloaded so far and the average download speed.
	/// </summary>
	public class _IChilkatFtp2Events_DownloadRateEvent
	{
		/// <summary>
		///Bytes downloaded so far.
		/// accessed by byteCount
		/// </summary>
		public int byteCount;

		/// <summary>
		///The average download speed in bytes/second.
		/// accessed by bytesPerSec
		/// </summary>
		public int bytesPerSec;

		/// <summary>_IChilkatFtp2Events_DownloadRateEvent Constructor</summary>
		public _IChilkatFtp2Events_DownloadRateEvent (int byteCount, int bytesPerSec)
		{
			this.byteCount = byteCount;
			this.bytesPerSec = bytesPerSec;
		}
	}

	/// <summary>
	///A general event that notifies the application of progress events.
	///The progress info name/value pairs will vary from
	///method to method. During an upload or download,
	///a ProgressInfo event provides the number of bytes uploaded or downloaded
	///and the average upload/download speed.
	/// </summary>
	public class _IChilkatFtp2Events_ProgressInfoEvent
	{
		/// <summary>
		///The name of the progress information.
		/// accessed by name
		/// </summary>
		public string name;

		/// <summary>
		///The progress information value.
		/// accessed by value
		/// </summary>
		public string value;

		/// <summary>_IChilkatFtp2Events_ProgressInfoEvent Constructor</summary>
		public _IChilkatFtp2Events_ProgressInfoEvent (string name, string value)
		{
			this.name = name;
			this.value = value;
		}
	}

	/// <summary>
	/// Receives the events of the FTP component and forwards each of them
	/// to the parent control, passing values set by the handlers back.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxChilkatFtp2EventMulticaster : CHILKATFTP2Lib._IChilkatFtp2Events
	{
		/// <summary>
		/// Every forwarded event is raised on this control, which is also passed as the sender, so
		/// handlers see the control rather than this multicaster.
		/// </summary>
		private AxChilkatFtp2 parent;

		public AxChilkatFtp2EventMulticaster(AxChilkatFtp2 parent)
		{
			this.parent = parent;
		}

		/// <summary>
		///This delegate is called periodically to notify of put progress (percent done sending).
		/// </summary>
		public virtual void PutProgress (int pctDone)
		{
			// Notification only: nothing is read back from the event object, so changes a handler
			// makes to pctDone have no effect on the transfer.
			_IChilkatFtp2Events_PutProgressEvent e = 
				new _IChilkatFtp2Events_PutProgressEvent(pctDone);
			parent.RaiseOnPutProgress(parent, e);
		}

		/// <summary>
		///This delegate is called periodically to notify of get progress (percent done receiving).
		/// </summary>
		public virtual void GetProgress (int pctDone)
		{
			_IChilkatFtp2Events_GetProgressEvent e = 
				new _IChilkatFtp2Events_GetProgressEvent(pctDone);
			parent.RaiseOnGetProgress(parent, e);
		}

		/// <summary>
		///The OnAbortCheck event is called periodically. An application may
		///set the abort parameter to non-zero to cause the current upload or download
		///to abort.
		/// </summary>
		public virtual void AbortCheck (ref int abort)
		{
			// A new event object is made for each check, so an abort request set on an earlier
			// call is not carried over; a handler that wants to abort must set it again each time.
			_IChilkatFtp2Events_AbortCheckEvent e = 
				new _IChilkatFtp2Events_AbortCheckEvent();
			parent.RaiseOnAbortCheck(parent, e);
			// The handler's value is read only after RaiseOnAbortCheck returns, so a handler must
			// set e.abort before returning; if no handler sets it, the field keeps its default of
			// 0 and the transfer continues.
			abort = e.abort;
		}

		/// <summary>
		///Fired at the start of a downloaded
		///file. Applications can set the skip argument to non-zero to cause the
		///download to be skipped.
		/// </summary>
		public virtual void BeginDownloadFile (string path, ref int skip)
		{
			_IChilkatFtp2Events_BeginDownloadFileEvent e = 
				new _IChilkatFtp2Events_BeginDownloadFileEvent(path);
			parent.RaiseOnBeginDownloadFile(parent, e);
			// Copies the handler's choice back into the ref parameter the component reads. The
			// event object starts with skip at 0, so the file is downloaded unless a handler sets
			// a non-zero value.
			skip = e.skip;
		}

		/// <summary>
		///Fired at the end of a downloaded file.
		/// </summary>
		public virtual void EndDownloadFile (string path, int numBytes)
		{
			_IChilkatFtp2Events_EndDownloadFileEvent e = 
				new _IChilkatFtp2Events_EndDownloadFileEvent(path, numBytes);
			parent.RaiseOnEndDownloadFile(parent, e);
		}

		/// <summary>
		///Called during recursive downloads..
		///fired immediately after downloading a directory. If skip == 0, the directory
		///is verified to exist in the receiving directory on the local disk.
		///An application may skip verification by setting it to 1.
		///Note: This event is only fired during recursive downloads.
		/// </summary>
		public virtual void VerifyDownloadDir (string path, ref int skip)
		{
			_IChilkatFtp2Events_VerifyDownloadDirEvent e = 
				new _IChilkatFtp2Events_VerifyDownloadDirEvent(path);
			parent.RaiseOnVerifyDownloadDir(parent, e);
			// Returns the handler's choice to the component after the raise call. Left at 0, the
			// component keeps its default behavior for this directory; setting 1 skips it.
			skip = e.skip;
		}

		/// <summary>
		///Called at the start of uploading a file in a recursive PutDir method call.
		///Fired during recursive uploads on each file immediately before uploading.
		///Note: This event is only fired during recursive uploads.
		/// </summary>
		public virtual void BeginUploadFile (string path, ref int skip)
		{
			_IChilkatFtp2Events_BeginUploadFileEvent e = 
				new _IChilkatFtp2Events_BeginUploadFileEvent(path);
			parent.RaiseOnBeginUploadFile(parent, e);
			// The ref parameter is overwritten on every path, and this line does it from e.skip,
			// which is 0 unless a handler changed it, so the file is uploaded by default.
			skip = e.skip;
		}

		/// <summary>
		///Called at the end of uploading a file.
		/// </summary>
		public virtual void EndUploadFile (string path, int numBytes)
		{
			_IChilkatFtp2Events_EndUploadFileEvent e = 
				new _IChilkatFtp2Events_EndUploadFileEvent(path, numBytes);
			parent.RaiseOnEndUploadFile(parent, e);
		}

		/// <summary>
		///Fired during recursive PutDir once per remote directory
		///immediately before entering the directory.
		///Note: This event is only fired during recursive uploads.
		/// </summary>
		public virtual void VerifyUploadDir (string path, ref int skip)
		{
			_IChilkatFtp2Events_VerifyUploadDirEvent e = 
				new _IChilkatFtp2Events_VerifyUploadDirEvent(path);
			parent.RaiseOnVerifyUploadDir(parent, e);
			// The handler's value goes back to the component only through this assignment, so
			// reading e.skip before the raise call would always return 0.
			skip = e.skip;
		}

		/// <summary>
		///Fired immediately before a remote directory is deleted in a recursive DeleteTree method call.
		///Note: This event is only fired during recursive operations such as DeleteTree.
		/// </summary>
		public virtual void VerifyDeleteDir (string path, ref int skip)
		{
			_IChilkatFtp2Events_VerifyDeleteDirEvent e = 
				new _IChilkatFtp2Events_VerifyDeleteDirEvent(path);
			parent.RaiseOnVerifyDeleteDir(parent, e);
			// Returns e.skip to the component after all handlers have run. A non-zero value keeps
			// this remote directory from being deleted; 0 lets the recursive delete go on.
			skip = e.skip;
		}

		/// <summary>
		///Fired on each remote file before the file is deleted.
		///Note: This event is only fired during recursive deletes.
		/// </summary>
		public virtual void VerifyDeleteFile (string path, ref int skip)
		{
			_IChilkatFtp2Events_VerifyDeleteFileEvent e = 
				new _IChilkatFtp2Events_VerifyDeleteFileEvent(path);
			parent.RaiseOnVerifyDeleteFile(parent, e);
			// Same pattern as the other verify events: the handler sets e.skip during the raise
			// call and this line passes it back, 0 meaning the file is deleted.
			skip = e.skip;
		}

		/// <summary>
		///Called once per second (approximately) during an upload with the number
		///of bytes uploaded and the average upload rate.
		/// </summary>
		public virtual void UploadRate (int byteCount, int bytesPerSec)
		{
			// byteCount and bytesPerSec are 32-bit ints as delivered by the component; this class
			// passes them on unchanged and does no range checking.
			_IChilkatFtp2Events_UploadRateEvent e = 
				new _IChilkatFtp2Events_UploadRateEvent(byteCount, bytesPerSec);
			parent.RaiseOnUploadRateEvent(parent, e);
		}

		/// <summary>
		///Called once per second (approximately) during a download with the
		///number of bytes downloaded so far and the average download speed.
		/// </summary>
		public virtual void DownloadRate (int byteCount, int bytesPerSec)
		{
			_IChilkatFtp2Events_DownloadRateEvent e = 
				new _IChilkatFtp2Events_DownloadRateEvent(byteCount, bytesPerSec);
			parent.RaiseOnDownloadRateEvent(parent, e);
		}

		/// <summary>
		///A general event that notifies the application of progress events.
		///The progress info name/value pairs will vary from
		///method to method. During an upload or download,
		///a ProgressInfo event provides the number of bytes uploaded or downloaded
		///and the average upload/download speed.
		/// </summary>
		public virtual void ProgressInfo (string name, string value)
		{
			// Name and value arrive as strings and are forwarded as they are; which names appear
			// depends on the component method that is running.
			_IChilkatFtp2Events_ProgressInfoEvent e = 
				new _IChilkatFtp2Events_ProgressInfoEvent(name, value);
			parent.RaiseOnProgressInfo(parent, e);
		}
	}
}
