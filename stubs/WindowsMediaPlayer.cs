// Stand-in for the Windows Media Player control (AxWMPLib, WMPLib): no sound. It keeps a playlist and
// raises PlayStateChange as a player would, a moment after play: playing, then media ended for each item,
// then stopped after the last, so the code that follows the playlist advances.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

namespace WMPLib
{
    public enum WMPPlayState { wmppsUndefined = 0, wmppsStopped = 1, wmppsPaused = 2, wmppsPlaying = 3, wmppsMediaEnded = 8, wmppsTransitioning = 9, wmppsReady = 10 }

    public interface IWMPMedia { string sourceURL { get; } }

    public interface IWMPPlaylist
    {
        int count { get; }
        void clear();
        void appendItem(IWMPMedia item);
    }

    public interface IWMPControls
    {
        void play();
        void stop();
    }
}

namespace AxWMPLib
{
    using WMPLib;

    public class _WMPOCXEvents_PlayStateChangeEvent
    {
        public int newState;
        public _WMPOCXEvents_PlayStateChangeEvent(int newState) { this.newState = newState; }
    }

    public delegate void _WMPOCXEvents_PlayStateChangeEventHandler(object sender, _WMPOCXEvents_PlayStateChangeEvent e);

    public class AxWindowsMediaPlayer : Control, ISupportInitialize
    {
        class Media : IWMPMedia { public string sourceURL { get; set; } }

        class Playlist : IWMPPlaylist
        {
            internal readonly List<IWMPMedia> items = new List<IWMPMedia>();
            public int count { get { return items.Count; } }
            public void clear() { items.Clear(); }
            public void appendItem(IWMPMedia item) { items.Add(item); }
        }

        class Controls : IWMPControls
        {
            readonly AxWindowsMediaPlayer p;
            internal Controls(AxWindowsMediaPlayer p) { this.p = p; }
            public void play() { p.Play(); }
            public void stop() { p.Stop(); }
        }

        readonly Playlist playlist = new Playlist();
        readonly Timer clock = new Timer { Interval = 30 };
        int current;
        string url = "";

        public AxWindowsMediaPlayer()
        {
            Ctlcontrols = new Controls(this);
            clock.Tick += (s, e) => Advance();
        }

        public event _WMPOCXEvents_PlayStateChangeEventHandler PlayStateChange;

        public AxHost.State OcxState { get; set; }
        public IWMPControls Ctlcontrols { get; }
        public IWMPPlaylist currentPlaylist { get { return playlist; } }
        public WMPPlayState playState { get; private set; } = WMPPlayState.wmppsUndefined;

        /// <summary>Setting a URL makes it the whole playlist and plays it, as the player's autoStart does.</summary>
        public string URL
        {
            get { return url; }
            set
            {
                url = value ?? "";
                playlist.clear();
                if (url != "") { playlist.appendItem(newMedia(url)); Play(); }
                else Stop();
            }
        }

        public IWMPMedia newMedia(string bstrURL) { return new Media { sourceURL = bstrURL }; }

        public void BeginInit() { }
        public void EndInit() { }

        void Play()
        {
            if (playlist.count == 0) return;
            current = 0;
            url = playlist.items[0].sourceURL;
            SetState(WMPPlayState.wmppsPlaying);
            clock.Start();
        }

        void Stop()
        {
            clock.Stop();
            if (playState != WMPPlayState.wmppsStopped && playState != WMPPlayState.wmppsUndefined) SetState(WMPPlayState.wmppsStopped);
        }

        void Advance()
        {
            clock.Stop();
            SetState(WMPPlayState.wmppsMediaEnded);
            if (playState != WMPPlayState.wmppsMediaEnded) return;   // a handler moved the player on
            if (++current < playlist.count)
            {
                url = playlist.items[current].sourceURL;
                SetState(WMPPlayState.wmppsPlaying);
                clock.Start();
            }
            else SetState(WMPPlayState.wmppsStopped);
        }

        /// <summary>
        /// Raises PlayStateChange as the control's host does through COM: an exception from a handler goes back to the
        /// player, not into the program, and the player goes on (after the last item it stops).
        /// </summary>
        void SetState(WMPPlayState state)
        {
            playState = state;
            try { PlayStateChange?.Invoke(this, new _WMPOCXEvents_PlayStateChangeEvent((int)state)); }
            catch (Exception) { }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) clock.Dispose();
            base.Dispose(disposing);
        }
    }
}
