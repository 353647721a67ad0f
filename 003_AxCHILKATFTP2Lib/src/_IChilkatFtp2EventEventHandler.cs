namespace AxCHILKATFTP2Lib 
{
	/// <summary>
	/// This delegate is called periodically to notify of put progress (percent done sending). 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_PutProgressEventHandler(object sender, _IChilkatFtp2Events_PutProgressEvent e);

	/// <summary>
	/// This delegate is called periodically to notify of get progress (percent done receiving). 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_GetProgressEventHandler(object sender, _IChilkatFtp2Events_GetProgressEvent e);

	/// <summary>
	/// The OnAbortCheck event is called periodically. An application may 
	/// set the abort parameter to non-zero to cause the current upload or download 
	/// to abort. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_AbortCheckEventHandler(object sender, _IChilkatFtp2Events_AbortCheckEvent e);

	/// <summary>
	/// Fired at the start of a downloaded 
	/// file. Applications can set the skip argument to non-zero to cause the 
	/// download to be skipped. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_BeginDownloadFileEventHandler(object sender, _IChilkatFtp2Events_BeginDownloadFileEvent e);

	/// <summary>
	/// Fired at the end of a downloaded file. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_EndDownloadFileEventHandler(object sender, _IChilkatFtp2Events_EndDownloadFileEvent e);

	/// <summary>
	/// Called during recursive downloads.. 
	/// fired immediately after downloading a directory. If skip == 0, the directory 
	/// is verified to exist in the receiving directory on the local disk. 
	/// An application may skip verification by setting it to 1. 
	/// Note: This event is only fired during recursive downloads. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_VerifyDownloadDirEventHandler(object sender, _IChilkatFtp2Events_VerifyDownloadDirEvent e);

	/// <summary>
	/// Called at the start of uploading a file in a recursive PutDir method call. 
	/// Fired during recursive uploads on each file immediately before uploading. 
	/// Note: This event is only fired during recursive uploads. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_BeginUploadFileEventHandler(object sender, _IChilkatFtp2Events_BeginUploadFileEvent e);

	/// <summary>
	/// Called at the end of uploading a file. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_EndUploadFileEventHandler(object sender, _IChilkatFtp2Events_EndUploadFileEvent e);

	/// <summary>
	/// Fired during recursive PutDir once per remote directory 
	/// immediately before entering the directory. 
	/// Note: This event is only fired during recursive uploads. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_VerifyUploadDirEventHandler(object sender, _IChilkatFtp2Events_VerifyUploadDirEvent e);

	/// <summary>
	/// Fired immediately before a remote directory is deleted in a recursive DeleteTree method call. 
	/// Note: This event is only fired during recursive operations such as DeleteTree. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_VerifyDeleteDirEventHandler(object sender, _IChilkatFtp2Events_VerifyDeleteDirEvent e);

	/// <summary>
	/// Fired on each remote file before the file is deleted. 
	/// Note: This event is only fired during recursive deletes. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_VerifyDeleteFileEventHandler(object sender, _IChilkatFtp2Events_VerifyDeleteFileEvent e);

	/// <summary>
	/// Called once per second (approximately) during an upload with the number 
	/// of bytes uploaded and the average upload rate. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_UploadRateEventHandler(object sender, _IChilkatFtp2Events_UploadRateEvent e);

	/// <summary>
	/// Called once per second (approximately) during a download with the 
	/// number of bytes downloaded so far and the average download speed. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_DownloadRateEventHandler(object sender, _IChilkatFtp2Events_DownloadRateEvent e);

	/// <summary>
	/// A general event that notifies the application of progress events. 
	/// The progress info name/value pairs will vary from 
	/// method to method. During an upload or download, 
	/// a ProgressInfo event provides the number of bytes uploaded or downloaded 
	/// and the average upload/download speed. 
	/// </summary> 
	public delegate void _IChilkatFtp2Events_ProgressInfoEventHandler(object sender, _IChilkatFtp2Events_ProgressInfoEvent e);
}
