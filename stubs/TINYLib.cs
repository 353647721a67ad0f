// Stand-in for the USB dongle library (TINYLib): no dongle is ever present here, so every call
// leaves TinyErrCode non-zero and hands back nothing. The licence checks that use it stay in force.
namespace TINYLib
{
    public interface Tiny
    {
        int TinyErrCode { get; }
        void FirstTinyHID(string password);
        string GetSpecialIDHID();
        string GetSerialNumberHID();
        string GetDataPartitionHID(int start, int length);
        int GetCounterHID();
        void SetCounterHID(int value);
        void SetDataPartitionHID(string data);
        void DisconnectFromTinyHID();
    }

    public class TinyClass : Tiny
    {
        /// <summary>The error the library reports when it finds no dongle.</summary>
        public const int NoDongle = 1;
        public int TinyErrCode { get; private set; }
        public void FirstTinyHID(string password) { TinyErrCode = NoDongle; }
        public string GetSpecialIDHID() { TinyErrCode = NoDongle; return ""; }
        public string GetSerialNumberHID() { TinyErrCode = NoDongle; return ""; }
        public string GetDataPartitionHID(int start, int length) { TinyErrCode = NoDongle; return ""; }
        public int GetCounterHID() { TinyErrCode = NoDongle; return 0; }
        public void SetCounterHID(int value) { TinyErrCode = NoDongle; }
        public void SetDataPartitionHID(string data) { TinyErrCode = NoDongle; }
        public void DisconnectFromTinyHID() { }
    }
}
