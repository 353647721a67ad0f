/*
 * Checks the two bridges between the FTP ActiveX component's event interface and .NET code.
 * AxChilkatFtp2EventMulticaster turns interface calls into the wrapper's On... events.
 * _IChilkatFtp2Events_SinkHelper forwards each call to whichever delegate field is set. Each test
 * calls the interface methods directly with fixed values, records what the handlers see in a list,
 * and compares that list in call order, so a missing, duplicated or reordered notification fails.
 * Abort and skip answers travel back through ref parameters. With no handler attached the
 * multicaster is expected to write zero into them, while the sink helper with no delegate leaves
 * them unchanged.
 */
using System.Collections.Generic;
using AxCHILKATFTP2Lib;
using CHILKATFTP2Lib;
using Xunit;

namespace suite.tests
{
	/// <summary>
	/// Uses no dialogs, so none of the Ui helpers are needed here.
	/// </summary>
	public class FtpEventsTests
	{
		[Fact]
		public void Multicaster_hands_each_notification_to_the_wrapper_with_its_values()
		{
			var ftp = new AxChilkatFtp2();
			var events = new AxChilkatFtp2EventMulticaster(ftp);
			var seen = new List<string>();
			// Comparing the sender with ftp checks that the multicaster raises events as the
			// wrapper itself.
			ftp.OnPutProgress += (s, e) => seen.Add((s == ftp) + " put " + e.pctDone);
			ftp.OnGetProgress += (s, e) => seen.Add("get " + e.pctDone);
			ftp.OnEndDownloadFile += (s, e) => seen.Add("down " + e.path + " " + e.numBytes);
			ftp.OnEndUploadFile += (s, e) => seen.Add("up " + e.path + " " + e.numBytes);
			ftp.OnUploadRateEvent += (s, e) => seen.Add("uprate " + e.byteCount + " " + e.bytesPerSec);
			ftp.OnDownloadRateEvent += (s, e) => seen.Add("downrate " + e.byteCount + " " + e.bytesPerSec);
			ftp.OnProgressInfo += (s, e) => seen.Add("info " + e.name + "=" + e.value);

			events.PutProgress(40);
			events.GetProgress(75);
			events.EndDownloadFile("a.txt", 10);
			events.EndUploadFile("b.txt", 20);
			events.UploadRate(300, 30);
			events.DownloadRate(400, 40);
			events.ProgressInfo("RcvByteCount", "5");

			Assert.Equal(new[] { "True put 40", "get 75", "down a.txt 10", "up b.txt 20", "uprate 300 30", "downrate 400 40", "info RcvByteCount=5" }, seen);
		}

		[Fact]
		public void Multicaster_returns_each_handlers_skip_or_abort_answer()
		{
			var ftp = new AxChilkatFtp2();
			var events = new AxChilkatFtp2EventMulticaster(ftp);
			var paths = new List<string>();
			// Each handler sets a different answer, so an answer routed to the wrong event shows
			// up as a wrong number.
			ftp.OnAbortCheck += (s, e) => e.abort = 1;
			ftp.OnBeginDownloadFile += (s, e) => { paths.Add(e.path); e.skip = e.path.EndsWith(".tmp") ? 1 : 0; };
			ftp.OnVerifyDownloadDir += (s, e) => { paths.Add(e.path); e.skip = 2; };
			ftp.OnBeginUploadFile += (s, e) => { paths.Add(e.path); e.skip = 3; };
			ftp.OnVerifyUploadDir += (s, e) => { paths.Add(e.path); e.skip = 4; };
			ftp.OnVerifyDeleteDir += (s, e) => { paths.Add(e.path); e.skip = 5; };
			ftp.OnVerifyDeleteFile += (s, e) => { paths.Add(e.path); e.skip = 6; };

			// kept starts at 7 and its handler sets 0, so the assert proves that the handler's
			// answer replaces the caller's value. skipped starts at 0 and becomes 1 because its
			// path ends in ".tmp".
			int abort = 0, kept = 7, skipped = 0, d = 0, u = 0, ud = 0, dd = 0, df = 0;
			events.AbortCheck(ref abort);
			events.BeginDownloadFile("keep.txt", ref kept);
			events.BeginDownloadFile("x.tmp", ref skipped);
			events.VerifyDownloadDir("dl", ref d);
			events.BeginUploadFile("up.txt", ref u);
			events.VerifyUploadDir("ul", ref ud);
			events.VerifyDeleteDir("dd", ref dd);
			events.VerifyDeleteFile("df", ref df);

			Assert.Equal(new[] { 1, 0, 1, 2, 3, 4, 5, 6 }, new[] { abort, kept, skipped, d, u, ud, dd, df });
			Assert.Equal(new[] { "keep.txt", "x.tmp", "dl", "up.txt", "ul", "dd", "df" }, paths);
		}

		[Fact]
		public void Multicaster_with_no_handler_attached_throws_nothing_and_answers_zero()
		{
			// Nothing is attached here, and abort and skip start at 1. The multicaster is expected
			// to hand back 0 for both, and null strings must not throw.
			var events = new AxChilkatFtp2EventMulticaster(new AxChilkatFtp2());
			int abort = 1, skip = 1;
			events.PutProgress(1);
			events.GetProgress(1);
			events.AbortCheck(ref abort);
			events.BeginDownloadFile("f", ref skip);
			events.EndDownloadFile("f", 1);
			events.UploadRate(1, 1);
			events.DownloadRate(1, 1);
			events.ProgressInfo(null, null);
			Assert.Equal(0, abort);
			Assert.Equal(0, skip);
		}

		[Fact]
		public void SinkHelper_forwards_each_call_to_its_delegate_and_hands_back_the_ref_value()
		{
			// Delegates are set directly on the helper's public fields, as the multicaster's
			// subscription code would set them.
			var sink = new _IChilkatFtp2Events_SinkHelper();
			var seen = new List<string>();
			sink.m_PutProgressDelegate = p => seen.Add("put " + p);
			sink.m_GetProgressDelegate = p => seen.Add("get " + p);
			// Lambdas with out parameters need explicit parameter types, unlike the plain
			// callbacks above.
			sink.m_AbortCheckDelegate = (out int a) => a = 9;
			sink.m_BeginDownloadFileDelegate = (string p, out int s) => { seen.Add(p); s = 1; };
			sink.m_EndDownloadFileDelegate = (p, n) => seen.Add(p + " " + n);
			sink.m_VerifyDownloadDirDelegate = (string p, out int s) => { seen.Add(p); s = 2; };
			sink.m_BeginUploadFileDelegate = (string p, out int s) => { seen.Add(p); s = 3; };
			sink.m_EndUploadFileDelegate = (p, n) => seen.Add(p + " " + n);
			sink.m_VerifyUploadDirDelegate = (string p, out int s) => { seen.Add(p); s = 4; };
			sink.m_VerifyDeleteDirDelegate = (string p, out int s) => { seen.Add(p); s = 5; };
			sink.m_VerifyDeleteFileDelegate = (string p, out int s) => { seen.Add(p); s = 6; };
			sink.m_UploadRateDelegate = (b, r) => seen.Add("ur " + b + " " + r);
			sink.m_DownloadRateDelegate = (b, r) => seen.Add("dr " + b + " " + r);
			sink.m_ProgressInfoDelegate = (n, v) => seen.Add(n + "=" + v);

			// Calls go through the interface, as the component's connection point makes them.
			_IChilkatFtp2Events events = sink;
			int a0 = 0, s1 = 0, s2 = 0, s3 = 0, s4 = 0, s5 = 0, s6 = 0;
			events.PutProgress(10);
			events.GetProgress(20);
			events.AbortCheck(ref a0);
			events.BeginDownloadFile("bd", ref s1);
			events.EndDownloadFile("ed", 7);
			events.VerifyDownloadDir("vd", ref s2);
			events.BeginUploadFile("bu", ref s3);
			events.EndUploadFile("eu", 8);
			events.VerifyUploadDir("vu", ref s4);
			events.VerifyDeleteDir("vdd", ref s5);
			events.VerifyDeleteFile("vdf", ref s6);
			events.UploadRate(1, 2);
			events.DownloadRate(3, 4);
			events.ProgressInfo("n", "v");

			// The abort answer 9 and the skip answers 1 to 6 show that each out value written by a
			// delegate reaches the caller's ref variable.
			Assert.Equal(new[] { 9, 1, 2, 3, 4, 5, 6 }, new[] { a0, s1, s2, s3, s4, s5, s6 });
			Assert.Equal(new[] { "put 10", "get 20", "bd", "ed 7", "vd", "bu", "eu 8", "vu", "vdd", "vdf", "ur 1 2", "dr 3 4", "n=v" }, seen);
		}

		[Fact]
		public void SinkHelper_with_no_delegate_leaves_the_components_value()
		{
			// With no delegate set, skip keeps its 1, unlike the multicaster, which answers 0 when
			// nothing is attached.
			_IChilkatFtp2Events events = new _IChilkatFtp2Events_SinkHelper();
			int skip = 1;
			events.PutProgress(5);
			events.VerifyDeleteFile("f", ref skip);
			Assert.Equal(1, skip);
		}
	}
}
