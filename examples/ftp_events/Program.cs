/*
 * Builds the wrapper with no form and attaches handlers to some of its events. It then drives them
 * by calling the multicaster's callback methods directly in a fixed order, so each printed line
 * shows what a handler received or answered.
 */
using System;
using AxCHILKATFTP2Lib;

// Raises each kind of FTP event through the multicaster, as the component would during a transfer,
// and prints what the wrapper's handlers received and handed back.
static class Program
{
	static void Main()
	{
		var ftp = new AxChilkatFtp2();
		var events = new AxChilkatFtp2EventMulticaster(ftp);

		ftp.OnPutProgress += (s, e) => Console.WriteLine("upload progress: " + e.pctDone + "%");
		ftp.OnGetProgress += (s, e) => Console.WriteLine("download progress: " + e.pctDone + "%");
		// A path ending in .tmp answers skip = 1. So books/cache.tmp prints as skipped and gets no
		// EndDownloadFile, while books/list.txt goes on and reports 1024 bytes.
		ftp.OnBeginDownloadFile += (s, e) => { e.skip = e.path.EndsWith(".tmp") ? 1 : 0; };
		ftp.OnEndDownloadFile += (s, e) => Console.WriteLine("downloaded " + e.path + ": " + e.numBytes + " bytes");
		ftp.OnUploadRateEvent += (s, e) => Console.WriteLine("upload rate: " + e.byteCount + " bytes at " + e.bytesPerSec + " B/s");
		ftp.OnProgressInfo += (s, e) => Console.WriteLine("info " + e.name + " = " + e.value);
		int checks = 0;
		// checks counts across all three calls: 1 and 2 are not above 2, so those calls continue,
		// and the third call gives 3 and aborts.
		ftp.OnAbortCheck += (s, e) => { e.abort = ++checks > 2 ? 1 : 0; };

		events.PutProgress(40);
		events.GetProgress(75);
		foreach (var path in new[] { "books/list.txt", "books/cache.tmp" })
		{
			int skip = 0;
			events.BeginDownloadFile(path, ref skip);
			Console.WriteLine("begin download " + path + ": " + (skip != 0 ? "skipped" : "go on"));
			if (skip == 0) events.EndDownloadFile(path, 1024);
		}
		events.UploadRate(65536, 8192);
		events.ProgressInfo("RcvByteCount", "1024");
		for (int i = 1; i <= 3; i++)
		{
			int abort = 0;
			events.AbortCheck(ref abort);
			Console.WriteLine("abort check " + i + ": " + (abort != 0 ? "abort" : "continue"));
		}
		// Nothing is subscribed to OnVerifyDeleteFile, so the printed value is whatever keep holds
		// when no handler answers.
		int keep = 0;
		events.VerifyDeleteFile("old/readme.txt", ref keep);
		Console.WriteLine("verify delete with no handler: skip = " + keep);
	}
}
