// Stand-in for the text-to-speech engine (TTSObj): the voices, the speaking and the stopping are handed on to
// espeak-ng (Debian's espeak-ng package). Rate and Pitch run from -10 to 10, as the engine's settings do.
using System;
using System.Collections.Generic;
using System.Diagnostics;

namespace TTSObj
{
    [Flags]
    public enum TTSFLAG { Sync = 0, Async = 1, PurgeBeforeSpeak = 2 }

    public class TTSEngine
    {
        List<string> voices;
        Process speaking;
        string voice = "";

        public int Rate { get; set; }
        public int Pitch { get; set; }

        /// <summary>When set, speech is written to this WAV file instead of the sound device.</summary>
        public string WavFile { get; set; }

        List<string> Voices
        {
            get
            {
                if (voices != null) return voices;
                voices = new List<string>();
                try
                {
                    var p = Process.Start(new ProcessStartInfo("espeak-ng", "--voices") { UseShellExecute = false, RedirectStandardOutput = true });
                    p.StandardOutput.ReadLine();
                    for (string line; (line = p.StandardOutput.ReadLine()) != null;)
                    {
                        var f = line.Split(new[] { ' ' }, StringSplitOptions.RemoveEmptyEntries);
                        if (f.Length > 3) voices.Add(f[3]);
                    }
                    p.WaitForExit();
                }
                catch (System.ComponentModel.Win32Exception) { }
                return voices;
            }
        }

        public int VoiceCount { get { return Voices.Count; } }
        public string GetVoiceName(int index) { return Voices[index]; }
        public void SetVoiceByName(string name) { voice = name ?? ""; }

        public void Speak(string text, TTSFLAG flags)
        {
            if ((flags & TTSFLAG.PurgeBeforeSpeak) != 0) StopTTS();
            var args = "-s " + (175 + Rate * 15) + " -p " + (50 + Pitch * 5) + (voice != "" ? " -v \"" + voice + "\"" : "") + (WavFile != null ? " -w \"" + WavFile + "\"" : "") + " --stdin";
            var p = Process.Start(new ProcessStartInfo("espeak-ng", args) { UseShellExecute = false, RedirectStandardInput = true });
            p.StandardInput.Write(text ?? "");
            p.StandardInput.Close();
            speaking = p;
            if ((flags & TTSFLAG.Async) == 0) p.WaitForExit();
        }

        public void StopTTS()
        {
            try { if (speaking != null && !speaking.HasExited) speaking.Kill(); } catch (InvalidOperationException) { }
            speaking = null;
        }
    }
}
