/*
 * Gives .NET code a typed way to call a native COM object whose methods take local and remote file
 * names, patterns, raw command strings, certificates and dates. No method has a managed body. The
 * runtime forwards each call to the native object and converts values both ways: strings to and
 * from BSTRs, object arguments to and from VARIANTs, DateTime values to and from OLE Automation
 * DATE values, and interface arguments to COM interface pointers. None of the signatures is marked
 * PreserveSig, so a failing HRESULT from the native side becomes a managed exception, and each
 * declared return type is the method's retval. The interface has no fields, so any state shared
 * between calls lives in the native object.
 */
namespace CHILKATFTP2Lib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The value 4160 is the TypeLibTypeFlags sum of FDual (64) and FDispatchable (4096). The
    /// interface is therefore dual: callers can reach it through IDispatch by DispId or directly
    /// through its vtable. ComImport marks the type as defined outside managed code. The Guid
    /// attribute holds the interface ID that the runtime passes to QueryInterface when a COM object
    /// is cast to this type. If that ID does not match the native interface, the cast throws
    /// InvalidCastException.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4160)]
    [System.Runtime.InteropServices.GuidAttribute("3E8AF58B-F390-4C4F-8414-657DF41D90BE")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IChilkatFtp2 {
        
        /// <summary>
        /// As the first declared member, PutFile gets the first vtable slot after the seven
        /// IUnknown and IDispatch entries, and every later member follows in declaration order.
        /// Inserting, removing or reordering any declaration shifts the slots, and calls then reach
        /// the wrong native method with mismatched arguments. DispId 5 matters only for late-bound
        /// IDispatch calls. InternalCall together with ComImport means the runtime supplies the
        /// call stub. The local name comes first and the remote name second.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PutFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
        
        /// <summary>
        /// The argument order is remote name first and local name second, the reverse of PutFile.
        /// Both parameters are plain strings, so a swapped call compiles without any warning and
        /// simply passes the paths the wrong way round.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename);
        
        /// <summary>
        /// The path is marshalled in as a BSTR. A null string reaches native code as a null BSTR,
        /// which the native method may treat differently from an empty one. Because the parameter
        /// is marked In, nothing the native side writes to the BSTR is copied back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ChangeRemoteDir([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string relativeDirPath);
        
        /// <summary>
        /// The returned BSTR is copied into a new managed string, and the marshaller frees the
        /// native one. The caller has nothing to release. A null BSTR comes back as null rather
        /// than String.Empty.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string GetCurrentRemoteDir();
        
        /// <summary>
        /// No charset is passed here, unlike GetRemoteFileTextC. The result is already UTF-16 when
        /// it crosses as a BSTR, so any byte-to-character decoding happens in native code before
        /// the string reaches .NET.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string GetRemoteFileTextData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
        
        /// <summary>
        /// UnmanagedType.Struct marshals the result as a VARIANT and converts it to object. A
        /// VARIANT holding a one-dimensional SAFEARRAY of VT_UI1 arrives as byte[]. VT_EMPTY
        /// arrives as null. Other VARIANT types arrive as their boxed .NET equivalents, so the
        /// caller has to test the runtime type before using the result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object GetRemoteFileBinaryData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
        
        /// <summary>
        /// No settings are passed, so anything this call needs must already be set on the native
        /// object. The int is the native retval; a failing HRESULT would raise an exception instead
        /// of producing a value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int Connect();
        
        /// <summary>
        /// Returning from this call does not release the COM object. The runtime callable wrapper
        /// keeps its reference until it is collected or until Marshal.ReleaseComObject or
        /// Marshal.FinalReleaseComObject is called on it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int Disconnect();
        
        /// <summary>
        /// The three strings go in the order remote name, text, charset. The text leaves .NET as
        /// UTF-16 inside a BSTR. Any conversion to bytes is done natively with the charset
        /// argument, and no .NET Encoding is involved on this side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PutFileFromTextData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string textData, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string charset);
        
        /// <summary>
        /// binaryData is marshalled as a VARIANT. A byte[] becomes a SAFEARRAY of VT_UI1, a string
        /// becomes VT_BSTR and an int becomes VT_I4. Only the VARIANT type changes with the managed
        /// type; nothing here checks which kind the native method expects.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PutFileFromBinaryData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object binaryData);
        
        /// <summary>
        /// One pattern goes in and a single BSTR comes out. Whatever structure the text has must be
        /// parsed by the caller, for example with XmlDocument or XDocument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string GetXmlDirListing([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pattern);
        
        /// <summary>
        /// The dir string is passed unchanged. Whether it is read as relative or absolute is
        /// decided natively.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int CreateRemoteDir([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string dir);
        
        /// <summary>
        /// This has the same shape as CreateRemoteDir: one BSTR in and the native int out. They sit
        /// at consecutive DispIds 16 and 17.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RemoveRemoteDir([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string dir);
        
        /// <summary>
        /// This takes one name. Its pattern-based counterpart is DeleteMatching at DispId 25.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DeleteRemoteFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// The existing name comes first and the new name second. Both are strings, so a swapped
        /// pair compiles without any warning.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RenameRemoteFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string existingFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string newFilename);
        
        /// <summary>
        /// The method returns void, so the only outcome visible to managed code is an exception
        /// raised from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SaveLastError([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// Only a pattern is passed. Every other input this call uses comes from the native
        /// object's state.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int MPutFiles([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pattern);
        
        /// <summary>
        /// The remote pattern comes first and the local directory second, matching the
        /// remote-then-local order of GetFile.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int MGetFiles([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remotePattern, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDir);
        
        /// <summary>
        /// This is the pattern-based counterpart of DeleteRemoteFile. The pattern reaches native
        /// code unchanged as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DeleteMatching([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remotePattern);
        
        /// <summary>
        /// A DateTime with no MarshalAs attribute is marshalled as an OLE Automation DATE, a double
        /// counting days from a fixed epoch. A DATE has no time-zone field, so the value arrives
        /// with DateTimeKind.Unspecified, and any UTC or local meaning is set natively. The index
        /// is not range-checked on the managed side; an out-of-range value is handled by native
        /// code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.DateTime GetLastModifiedTime([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// This uses the same DATE marshalling and int index as GetLastModifiedTime.
        /// GetLastAccessDt at DispId 161 returns the matching value as an ICkDateTime interface
        /// instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.DateTime GetLastAccessTime([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// This is the index form of GetCreateTimeByName at DispId 115. Both return a DateTime
        /// converted from DATE with Kind Unspecified.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(34)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.DateTime GetCreateTime([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// The return type is int, not bool, and nothing in this interface maps it to a bool.
        /// Callers compare against the integer values the native method returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetIsDirectory([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// The returned BSTR becomes a new managed string, with the same index argument as the
        /// other per-entry getters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string GetFilename([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// The int return type is signed 32-bit, so any size above 2,147,483,647 cannot be
        /// represented in it. GetSizeStr at DispId 124 returns the same entry's size as text, which
        /// has no such ceiling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetSize([System.Runtime.InteropServices.InAttribute()] int index);
        
        [System.Runtime.InteropServices.DispIdAttribute(41)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int UnlockComponent([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string b1);
        
        /// <summary>
        /// This takes no argument and returns an int. Its DispId 42 follows directly after
        /// UnlockComponent's 41.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(42)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int IsUnlocked();
        
        /// <summary>
        /// The method returns void and takes no arguments, so success gives no value to check.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(45)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearSessionLog();
        
        /// <summary>
        /// This has the same signature as GetXmlDirListing: a pattern string in and one BSTR out.
        /// Only the native method decides the format of the text.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(46)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string GetTextDirListing([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pattern);
        
        /// <summary>
        /// This takes no arguments and returns an int. It pairs with SetTypeBinary at DispId 48,
        /// which has the same signature.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(47)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SetTypeAscii();
        
        [System.Runtime.InteropServices.DispIdAttribute(48)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SetTypeBinary();
        
        /// <summary>
        /// This takes no input and returns a single BSTR. Syst at DispId 54 and Feat at DispId 104
        /// share the same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(53)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string Stat();
        
        [System.Runtime.InteropServices.DispIdAttribute(54)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string Syst();
        
        /// <summary>
        /// The @ prefix lets the C# keyword params serve as a parameter name. The name stored in
        /// metadata is params, without the @.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(55)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int Site([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string @params);
        
        /// <summary>
        /// The string returned here has the same type as PutPlan's planStr argument, so it can be
        /// passed straight to PutPlan without conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(56)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CreatePlan([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDir);
        
        /// <summary>
        /// This takes one local directory string and returns the native int, the same shape as
        /// DownloadTree at DispId 73.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(57)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PutTree([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDir);
        
        /// <summary>
        /// The plan text comes first and a log file name second. Both are BSTRs that are read-only
        /// on the native side because of the In attribute.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(58)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PutPlan([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string planStr, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string planLogFilename);
        
        /// <summary>
        /// This mirrors PutFileFromTextData argument for argument: remote name, text, charset.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(60)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int AppendFileFromTextData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string textData, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string charset);
        
        /// <summary>
        /// This mirrors PutFileFromBinaryData. The object argument is marshalled as a VARIANT in
        /// the same way, so a byte[] becomes a SAFEARRAY of VT_UI1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(61)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int AppendFileFromBinaryData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object binaryData);
        
        /// <summary>
        /// The argument order is local name then remote name, the same as PutFile and
        /// AsyncAppendFileStart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(62)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int AppendFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
        
        /// <summary>
        /// Like GetIsDirectory, this returns a raw int for an index and does no bool conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(72)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetIsSymbolicLink([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// Its only argument is a local path string named localFilename. Every other input comes
        /// from the native object's state.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(73)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DownloadTree([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename);
        
        /// <summary>
        /// This is the by-name form of GetSize and has the same signed 32-bit ceiling.
        /// GetSizeStrByName at DispId 129 returns the value as a string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(74)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetSizeByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// No path or pattern is passed. What this call acts on is decided entirely by the native
        /// object's state at the time of the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(75)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DeleteTree();
        
        /// <summary>
        /// This takes no arguments and returns the native int. There is nothing to marshal apart
        /// from the retval.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(76)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ClearControlChannel();
        
        /// <summary>
        /// milliSec is a signed 32-bit int. Nothing on the managed side checks its range, so zero
        /// and negative values reach native code unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(77)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SleepMs([System.Runtime.InteropServices.InAttribute()] int milliSec);
        
        /// <summary>
        /// The remote name comes first, as in GetFile. The managed call waits only until the native
        /// method returns its int; any work the native side keeps running after that is not
        /// reported through this signature.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(78)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int AsyncGetFileStart([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename);
        
        /// <summary>
        /// The local name comes first, as in PutFile. The int result is whatever the native start
        /// call returns, not the outcome of any work that continues after it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(79)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int AsyncPutFileStart([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
        
        /// <summary>
        /// This has the same argument order as AppendFile: local name, then remote name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(80)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int AsyncAppendFileStart([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
        
        /// <summary>
        /// The method returns void and takes no arguments. The managed caller can observe failure
        /// only as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(81)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AsyncAbort();
        
        /// <summary>
        /// This is the charset-taking form of GetRemoteFileTextData. The remote name comes first
        /// and the charset second, and the result is already UTF-16 as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(91)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string GetRemoteFileTextC([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string charset);
        
        /// <summary>
        /// This returns an int. SendCommand at DispId 112 also takes one command string but returns
        /// a string instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(92)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int Quote([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string cmd);
        
        /// <summary>
        /// The returned interface pointer is wrapped in a runtime callable wrapper, and a null
        /// pointer comes back as null. The native object stays referenced until the wrapper is
        /// collected or released with Marshal.ReleaseComObject.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(95)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        IChilkatCert GetSslServerCert();
        
        /// <summary>
        /// This takes no arguments and returns a single BSTR, which becomes a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(98)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DetermineSettings();
        
        /// <summary>
        /// Both the name and the value are strings, and the method returns void. An unknown name
        /// cannot be detected here unless native code fails the HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(100)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetSslCertRequirement([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string name, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string value);
        
        [System.Runtime.InteropServices.DispIdAttribute(104)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string Feat();
        
        /// <summary>
        /// mode is a plain int, so its allowed values are defined natively and cannot be checked at
        /// compile time. SyncRemoteTree2 at DispId 148 takes the same first two arguments and adds
        /// two more int flags.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(109)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SyncRemoteTree([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDirRoot, [System.Runtime.InteropServices.InAttribute()] int mode);
        
        /// <summary>
        /// This has the same signature as SyncRemoteTree: a local root string and an int mode whose
        /// meaning is set natively.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(110)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SyncLocalTree([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDirRoot, [System.Runtime.InteropServices.InAttribute()] int mode);
        
        /// <summary>
        /// The argument is passed as a COM interface pointer. A wrapper returned by
        /// GetSslServerCert passes its underlying native pointer. A managed class implementing
        /// IChilkatCert would be exposed through a COM callable wrapper instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(111)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetSslClientCert([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] IChilkatCert iCert);
        
        /// <summary>
        /// The raw command goes in as a BSTR, and the reply comes back as a new managed string; a
        /// null BSTR yields null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(112)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SendCommand([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string rawCommand);
        
        /// <summary>
        /// This is the by-name form of GetLastModifiedTime. The DateTime is converted from DATE and
        /// has Kind Unspecified.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(113)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.DateTime GetLastModifiedTimeByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// This is the by-name form of GetLastAccessTime. GetLastAccessDtByName at DispId 157
        /// returns the same kind of value as an ICkDateTime.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(114)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.DateTime GetLastAccessTimeByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// This is the by-name form of GetCreateTime, with the same DATE marshalling and no
        /// time-zone information carried.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(115)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.DateTime GetCreateTimeByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// The method returns void and takes no arguments. It is the only member here whose name
        /// refers to a cache, so any effect it has on later calls is native.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(116)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearDirCache();
        
        /// <summary>
        /// This takes no arguments and returns a native int, whose values are defined by the native
        /// method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(117)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DetermineProxyMethod();
        
        /// <summary>
        /// The DateTime is marshalled in as a DATE with its Kind dropped. Two values with equal
        /// ticks but different Kind, one UTC and one local, reach native code as the same DATE.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(121)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetOldestDate([System.Runtime.InteropServices.InAttribute()] System.DateTime oldestDateTime);
        
        /// <summary>
        /// This is the string form of GetSize for the same index, so sizes beyond the int range can
        /// still be read as text and parsed with long.Parse.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(124)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string GetSizeStr([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// This takes no arguments and returns an int. A failing HRESULT raises an exception here
        /// as it does for every member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(125)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int Noop();
        
        /// <summary>
        /// This takes no arguments and returns an int, the same shape as SetTypeAscii and
        /// SetTypeBinary.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(126)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SetModeZ();
        
        /// <summary>
        /// Unlike GetXmlDirListing, this takes no pattern, so what it covers is set by native
        /// state. The result is one string that the caller must parse.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(127)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DirTreeXml();
        
        /// <summary>
        /// This takes no arguments and returns the native int. Any change it makes stays inside the
        /// native object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(128)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ConvertToTls();
        
        /// <summary>
        /// This is the by-name counterpart of GetSizeStr, returning the size as a string instead of
        /// GetSizeByName's 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(129)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string GetSizeStrByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// The DateTime comes first and the remote name second. The date crosses as a DATE with no
        /// Kind. SetRemoteFileDt at DispId 162 takes the same order but passes an ICkDateTime
        /// interface instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(130)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SetRemoteFileDateTime([System.Runtime.InteropServices.InAttribute()] System.DateTime dt, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
        
        /// <summary>
        /// One pattern goes in and one BSTR comes out, the same shape as GetXmlDirListing and
        /// GetTextDirListing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(136)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string NlstXml([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pattern);
        
        /// <summary>
        /// The three strings go in the order file name, password, subject name, and each is
        /// marshalled as its own BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(143)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SetSslClientCertPfx([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pfxFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pfxPassword, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string certSubjectCN);
        
        /// <summary>
        /// bDescend and bPreviewOnly are declared as int, not bool, so passing true or false does
        /// not compile and callers pass integers. The first two arguments match SyncRemoteTree.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(148)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SyncRemoteTree2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localRoot, [System.Runtime.InteropServices.InAttribute()] int mode, [System.Runtime.InteropServices.InAttribute()] int bDescend, [System.Runtime.InteropServices.InAttribute()] int bPreviewOnly);
        
        /// <summary>
        /// A single string carries either PEM data or a file name, as the parameter name says.
        /// Nothing on the managed side distinguishes the two before the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(151)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SetSslClientCertPem([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pemDataOrFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pemPassword);
        
        /// <summary>
        /// The result is a COM interface wrapped in a runtime callable wrapper, and a null pointer
        /// comes back as null. If the same native object is returned again, the runtime reuses the
        /// existing wrapper instead of creating another.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(156)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ICkDateTime GetLastModDtByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// This is the interface-returning counterpart of GetLastAccessTimeByName. Only the return
        /// type and DispId differ.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(157)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ICkDateTime GetLastAccessDtByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// This is the interface-returning counterpart of GetCreateTimeByName, avoiding the DATE
        /// conversion used by the DateTime overloads.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(158)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ICkDateTime GetCreateDtByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// This is the index form of GetCreateDtByName. The index is not checked on the managed
        /// side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(159)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ICkDateTime GetCreateDt([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// This is the ICkDateTime form of GetLastModifiedTime for the same int index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(160)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ICkDateTime GetLastModDt([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// This is the ICkDateTime form of GetLastAccessTime. Release the wrapper with
        /// Marshal.ReleaseComObject to drop the native reference without waiting for garbage
        /// collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(161)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ICkDateTime GetLastAccessDt([System.Runtime.InteropServices.InAttribute()] int index);
        
        /// <summary>
        /// The ICkDateTime is passed as an interface pointer and the remote name as a BSTR, in the
        /// same order as SetRemoteFileDateTime.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(162)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SetRemoteFileDt([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ICkDateTime dt, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
        
        /// <summary>
        /// Like Connect, this takes no arguments, but it has its own DispId (163) and its own
        /// vtable slot near the end of the interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(163)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ConnectOnly();
        
        /// <summary>
        /// This is the last declared member, so it holds the highest vtable slot here. A member
        /// added after it would take the next slot, which works only if the native vtable has a
        /// matching method there.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(164)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int LoginAfterConnectOnly();
    }
}
