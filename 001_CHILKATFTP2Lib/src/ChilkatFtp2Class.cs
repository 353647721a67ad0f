/*
 * Wraps a COM FTP component as a creatable managed class whose methods are all extern stubs. The
 * runtime's COM interop layer forwards each call to the COM object, so none of the transfer,
 * listing or session logic runs in C#. Strings cross as BSTR, object values as VARIANT, DateTime
 * as OLE DATE, and certificate and date objects as COM interface pointers. The class has no
 * managed fields, so connection state, the current directory and any listing read by the
 * index-based getters live inside the COM object. Call order is enforced only there, and events
 * are sourced through the _IChilkatFtp2Events interface named on the class.
 */
namespace CHILKATFTP2Lib {
  using System.Runtime.InteropServices;
  
  
  /// <summary>
  /// ComImport makes this class a managed proxy for the COM coclass whose CLSID is the Guid below,
  /// and TypeLibType FCanCreate marks that coclass as creatable, so `new` asks COM to instantiate
  /// it. ComSourceInterfaces takes a list of event interface names separated by null characters and
  /// ended by a double null; here it holds one name. ClassInterfaceType.None stops an automatic
  /// class interface from being generated, so COM clients see only the members of the implemented
  /// interfaces.
  /// </summary>
  [System.Runtime.InteropServices.ComImportAttribute()]
  [System.Runtime.InteropServices.ComSourceInterfacesAttribute("CHILKATFTP2Lib._IChilkatFtp2Events\0\0")]
  [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
  [System.Runtime.InteropServices.GuidAttribute("302124C4-30A0-484A-9C7A-B51D5BA5306B")]
  [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
  public class ChilkatFtp2Class : IChilkatFtp2, ChilkatFtp2, _IChilkatFtp2Events_Event {
    
    /// <summary>
    /// Every member follows one pattern: extern with MethodImplOptions.InternalCall leaves the
    /// method body empty, the runtime forwards the call to the COM object, and virtual lets the
    /// member satisfy the matching interface member. None uses PreserveSig, so a failing HRESULT
    /// from the COM side is thrown as a managed exception, and the int results are what the COM
    /// method returns with no managed interpretation. Here the local path comes first and the
    /// remote path second.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(5)]
    public virtual extern int PutFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
    
    /// <summary>
    /// Takes the remote name first and the local destination second, the reverse of PutFile, so
    /// swapping the two arguments between these calls reverses the direction of the data. In on
    /// each string means nothing the callee does to the BSTR is marshalled back.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(6)]
    public virtual extern int GetFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename);
    
    /// <summary>
    /// The single string reaches the COM method unchanged. The directory that results can be read
    /// back through GetCurrentRemoteDir at DispId 8.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(7)]
    public virtual extern int ChangeRemoteDir([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string relativeDirPath);
    
    /// <summary>
    /// The returned BSTR is turned into a managed string by the marshaller. A null BSTR arrives as
    /// null, so callers should not assume a non-null result.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(8)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string GetCurrentRemoteDir();
    
    /// <summary>
    /// Returns the whole remote file as one string and takes no charset. GetRemoteFileTextC at
    /// DispId 91 is the form that also accepts a charset argument.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(9)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string GetRemoteFileTextData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
    
    /// <summary>
    /// UnmanagedType.Struct on the return marshals a VARIANT into object, so the managed type
    /// depends on the VARIANT type the COM method sets. For example, a SAFEARRAY of bytes arrives
    /// as byte[]. Callers must check or cast the result before using it.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(10)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object GetRemoteFileBinaryData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
    
    /// <summary>
    /// Takes no arguments, so whatever it connects to comes from state already held by the COM
    /// object. ConnectOnly and LoginAfterConnectOnly at DispIds 163 and 164 offer a two-call form.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(11)]
    public virtual extern int Connect();
    
    /// <summary>
    /// Takes no arguments and returns the COM method's int unchanged.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(12)]
    public virtual extern int Disconnect();
    
    /// <summary>
    /// Uploads text held in memory rather than a local file. The text travels as a UTF-16 BSTR with
    /// the charset string beside it, so no encoding to bytes happens in managed code.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(13)]
    public virtual extern int PutFileFromTextData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string textData, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string charset);
    
    /// <summary>
    /// binaryData is marshalled as a VARIANT. A byte[] becomes a VARIANT holding a SAFEARRAY of
    /// unsigned bytes, and other managed types map to whatever VARIANT type the marshaller chooses
    /// for them.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(14)]
    public virtual extern int PutFileFromBinaryData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object binaryData);
    
    /// <summary>
    /// Returns a listing as one XML string for the given pattern. GetTextDirListing at DispId 46
    /// and NlstXml at 136 take the same single pattern string and return other listing forms.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(15)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string GetXmlDirListing([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pattern);
    
    /// <summary>
    /// Takes one directory string and returns an int.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(16)]
    public virtual extern int CreateRemoteDir([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string dir);
    
    /// <summary>
    /// Mirrors CreateRemoteDir: one directory string in, the COM method's int out.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(17)]
    public virtual extern int RemoveRemoteDir([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string dir);
    
    /// <summary>
    /// Names one file. DeleteMatching at DispId 25 takes a pattern instead, and DeleteTree at 75
    /// takes no argument at all.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(18)]
    public virtual extern int DeleteRemoteFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
    
    /// <summary>
    /// The existing name comes first and the new name second, and both pass unchanged as BSTR.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(19)]
    public virtual extern int RenameRemoteFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string existingFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string newFilename);
    
    /// <summary>
    /// Returns void, so it cannot report failure through a return value; only an HRESULT failure
    /// thrown as an exception signals a problem.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(21)]
    public virtual extern void SaveLastError([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
    
    /// <summary>
    /// Takes only a pattern. Unlike MGetFiles at DispId 24, it has no directory argument.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(23)]
    public virtual extern int MPutFiles([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pattern);
    
    /// <summary>
    /// The remote pattern comes first and the local directory second, matching the
    /// remote-then-local order of GetFile.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(24)]
    public virtual extern int MGetFiles([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remotePattern, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDir);
    
    /// <summary>
    /// The pattern string is the only input, so which remote entries match is decided entirely
    /// inside the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(25)]
    public virtual extern int DeleteMatching([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remotePattern);
    
    /// <summary>
    /// The index-based getters from here through GetSize read an entry by position from state held
    /// in the COM object, and managed code does no range check on the int. The DateTime result is
    /// marshalled from an OLE DATE: a double counting days from a fixed epoch, with the time of day
    /// as the fraction, so a fraction of .5 means noon. A DATE carries no time zone or DateTimeKind
    /// information.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(32)]
    public virtual extern System.DateTime GetLastModifiedTime([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// Same index and DATE marshalling as GetLastModifiedTime. GetLastAccessTimeByName at DispId
    /// 114 selects the entry by name instead of by position.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(33)]
    public virtual extern System.DateTime GetLastAccessTime([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// Same pattern for creation time. GetCreateDt at DispId 159 returns the value as an
    /// ICkDateTime object instead of a DateTime.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(34)]
    public virtual extern System.DateTime GetCreateTime([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// Returns int rather than bool, so no bool conversion happens here and the exact values are
    /// those the COM method chooses.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(35)]
    public virtual extern int GetIsDirectory([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// Returns the entry's name as a string. A null BSTR becomes null.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(36)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string GetFilename([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// The int result cannot hold sizes above 2,147,483,647 bytes, about 2 GiB. GetSizeStr at
    /// DispId 124 returns the same entry's size as a string with no such ceiling.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(37)]
    public virtual extern int GetSize([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// The single BSTR argument b1 is passed through unchanged. IsUnlocked at DispId 42 takes no
    /// argument and reads back state held by the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(41)]
    public virtual extern int UnlockComponent([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string b1);
    
    /// <summary>
    /// Takes no arguments; its int reflects state kept inside the COM object, not any managed
    /// field.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(42)]
    public virtual extern int IsUnlocked();
    
    /// <summary>
    /// Returns void, so success shows only as the absence of an exception.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(45)]
    public virtual extern void ClearSessionLog();
    
    /// <summary>
    /// Takes the same kind of pattern as GetXmlDirListing but returns the listing as plain text.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(46)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string GetTextDirListing([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pattern);
    
    /// <summary>
    /// The name matches the FTP TYPE command. In FTP the transfer type persists on the connection
    /// until changed, so this and SetTypeBinary at DispId 48 affect later transfers, not only the
    /// next one.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(47)]
    public virtual extern int SetTypeAscii();
    
    /// <summary>
    /// The counterpart of SetTypeAscii. Whichever of the two ran last is the setting the COM
    /// session holds.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(48)]
    public virtual extern int SetTypeBinary();
    
    /// <summary>
    /// The name matches the FTP STAT command. It takes no arguments and returns a BSTR string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(53)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string Stat();
    
    /// <summary>
    /// The name matches the FTP SYST command and has the same no-argument, string-returning shape
    /// as Stat.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(54)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string Syst();
    
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(55)]
    public virtual extern int Site([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string @params);
    
    /// <summary>
    /// Returns a string built from a local directory. Its type matches PutPlan's planStr parameter,
    /// so it can be stored and passed in later; whether PutPlan accepts it is decided by the COM
    /// object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(56)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string CreatePlan([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDir);
    
    /// <summary>
    /// Takes only a local directory, so the remote destination comes from session state in the COM
    /// object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(57)]
    public virtual extern int PutTree([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDir);
    
    /// <summary>
    /// Takes the plan string first and a log file name second. Both are plain BSTRs with no managed
    /// validation.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(58)]
    public virtual extern int PutPlan([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string planStr, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string planLogFilename);
    
    /// <summary>
    /// Mirrors PutFileFromTextData in argument order and marshalling: remote name, text, charset.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(60)]
    public virtual extern int AppendFileFromTextData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string textData, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string charset);
    
    /// <summary>
    /// Mirrors PutFileFromBinaryData: the binaryData object is marshalled to a VARIANT in the same
    /// way.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(61)]
    public virtual extern int AppendFileFromBinaryData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object binaryData);
    
    /// <summary>
    /// Keeps PutFile's local-then-remote argument order, so code switching between put and append
    /// need not reorder arguments.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(62)]
    public virtual extern int AppendFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
    
    /// <summary>
    /// An index-based flag like GetIsDirectory: an int result with no bool conversion and no
    /// managed range check.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(72)]
    public virtual extern int GetIsSymbolicLink([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// Takes one local path string. No remote path is an argument, so the remote side comes from
    /// COM session state.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(73)]
    public virtual extern int DownloadTree([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename);
    
    /// <summary>
    /// A name-based form of GetSize with the same 2,147,483,647 ceiling on its int.
    /// GetSizeStrByName at DispId 129 returns the size as a string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(74)]
    public virtual extern int GetSizeByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
    
    /// <summary>
    /// Takes no arguments, so its target can only come from state held by the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(75)]
    public virtual extern int DeleteTree();
    
    /// <summary>
    /// Takes no arguments and returns the COM method's int.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(76)]
    public virtual extern int ClearControlChannel();
    
    /// <summary>
    /// milliSec passes unchanged, so 1500 would be one and a half seconds. Like every call here, it
    /// is synchronous from the managed side: the calling thread waits until the COM method returns.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(77)]
    public virtual extern void SleepMs([System.Runtime.InteropServices.InAttribute()] int milliSec);
    
    /// <summary>
    /// Uses the same remote-then-local order as GetFile. The managed caller waits only until this
    /// COM method returns; any work that continues afterward runs inside the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(78)]
    public virtual extern int AsyncGetFileStart([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename);
    
    /// <summary>
    /// Uses the same local-then-remote order as PutFile.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(79)]
    public virtual extern int AsyncPutFileStart([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
    
    /// <summary>
    /// Uses the same local-then-remote order as AppendFile.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(80)]
    public virtual extern int AsyncAppendFileStart([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
    
    /// <summary>
    /// Returns void and takes no arguments, so it carries no handle to a particular transfer; the
    /// COM object decides what it applies to.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(81)]
    public virtual extern void AsyncAbort();
    
    /// <summary>
    /// Like GetRemoteFileTextData, but the charset string is passed in with the file name.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(91)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string GetRemoteFileTextC([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string charset);
    
    /// <summary>
    /// Returns only an int. SendCommand at DispId 112 takes a raw command the same way but returns
    /// a string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(92)]
    public virtual extern int Quote([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string cmd);
    
    /// <summary>
    /// UnmanagedType.Interface returns a COM interface pointer wrapped in a runtime callable
    /// wrapper, and a null pointer arrives as null. The wrapper releases its reference when it is
    /// collected or when Marshal.ReleaseComObject is called.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(95)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern IChilkatCert GetSslServerCert();
    
    /// <summary>
    /// Takes no arguments and returns its result as one BSTR string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(98)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string DetermineSettings();
    
    /// <summary>
    /// A name and value pair of strings, returned void, so a rejected pair can surface only as an
    /// exception.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(100)]
    public virtual extern void SetSslCertRequirement([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string name, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string value);
    
    /// <summary>
    /// The name matches the FTP FEAT command, and the reply comes back as one string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(104)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string Feat();
    
    /// <summary>
    /// mode is passed unchanged as an int, and its meaning is defined only inside the COM method.
    /// SyncRemoteTree2 at DispId 148 adds descend and preview arguments.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(109)]
    public virtual extern int SyncRemoteTree([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDirRoot, [System.Runtime.InteropServices.InAttribute()] int mode);
    
    /// <summary>
    /// Has the same shape as SyncRemoteTree, a local root and an int mode.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(110)]
    public virtual extern int SyncLocalTree([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localDirRoot, [System.Runtime.InteropServices.InAttribute()] int mode);
    
    /// <summary>
    /// Passes a COM interface pointer of the same type GetSslServerCert returns.
    /// SetSslClientCertPfx and SetSslClientCertPem take file or data strings instead.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(111)]
    public virtual extern void SetSslClientCert([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] IChilkatCert iCert);
    
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(112)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string SendCommand([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string rawCommand);
    
    /// <summary>
    /// A name-based form of GetLastModifiedTime with the same DATE marshalling.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(113)]
    public virtual extern System.DateTime GetLastModifiedTimeByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
    
    /// <summary>
    /// A name-based form of GetLastAccessTime.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(114)]
    public virtual extern System.DateTime GetLastAccessTimeByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
    
    /// <summary>
    /// A name-based form of GetCreateTime.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(115)]
    public virtual extern System.DateTime GetCreateTimeByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
    
    /// <summary>
    /// Returns void and takes no arguments; it acts on data kept in the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(116)]
    public virtual extern void ClearDirCache();
    
    /// <summary>
    /// Takes no arguments and returns an int chosen by the COM method.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(117)]
    public virtual extern int DetermineProxyMethod();
    
    /// <summary>
    /// The DateTime is converted to an OLE DATE on the way in, so its DateTimeKind is not conveyed.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(121)]
    public virtual extern void SetOldestDate([System.Runtime.InteropServices.InAttribute()] System.DateTime oldestDateTime);
    
    /// <summary>
    /// A string form of GetSize for the same index, so sizes beyond the int range of GetSize can
    /// still be read.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(124)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string GetSizeStr([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// The name matches the FTP NOOP command; it takes no arguments and returns an int.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(125)]
    public virtual extern int Noop();
    
    /// <summary>
    /// Takes no arguments and returns an int.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(126)]
    public virtual extern int SetModeZ();
    
    /// <summary>
    /// Takes no arguments and returns one XML string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(127)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string DirTreeXml();
    
    /// <summary>
    /// Takes no arguments and returns an int. It acts on the session the COM object already holds.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(128)]
    public virtual extern int ConvertToTls();
    
    /// <summary>
    /// A name-based form of GetSizeStr.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(129)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string GetSizeStrByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
    
    /// <summary>
    /// The DateTime comes first and is marshalled as an OLE DATE; the file name comes second.
    /// SetRemoteFileDt at DispId 162 takes an ICkDateTime object instead.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(130)]
    public virtual extern int SetRemoteFileDateTime([System.Runtime.InteropServices.InAttribute()] System.DateTime dt, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
    
    /// <summary>
    /// Takes the same single pattern string as the other listing methods and returns XML.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(136)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string NlstXml([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pattern);
    
    /// <summary>
    /// Three BSTRs in order: file name, password, then subject common name. None is checked in
    /// managed code.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(143)]
    public virtual extern int SetSslClientCertPfx([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pfxFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pfxPassword, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string certSubjectCN);
    
    /// <summary>
    /// bDescend and bPreviewOnly are plain ints rather than bools, so the COM method receives
    /// exactly the value the caller passes.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(148)]
    public virtual extern int SyncRemoteTree2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string localRoot, [System.Runtime.InteropServices.InAttribute()] int mode, [System.Runtime.InteropServices.InAttribute()] int bDescend, [System.Runtime.InteropServices.InAttribute()] int bPreviewOnly);
    
    /// <summary>
    /// One string is named for either PEM data or a file name, so telling the two apart happens
    /// inside the COM object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(151)]
    public virtual extern int SetSslClientCertPem([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pemDataOrFilename, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pemPassword);
    
    /// <summary>
    /// Returns an ICkDateTime interface pointer instead of a DateTime, so the value stays a COM
    /// object rather than passing through OLE DATE. A null pointer arrives as null.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(156)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ICkDateTime GetLastModDtByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);

    /// <summary>
    /// The object-returning form of GetLastAccessTimeByName.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(157)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ICkDateTime GetLastAccessDtByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
    
    /// <summary>
    /// The object-returning form of GetCreateTimeByName.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(158)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ICkDateTime GetCreateDtByName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
    
    /// <summary>
    /// Index-based like GetCreateTime, with no managed range check, but returns an ICkDateTime
    /// object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(159)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ICkDateTime GetCreateDt([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// The object-returning form of GetLastModifiedTime.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(160)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ICkDateTime GetLastModDt([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// The object-returning form of GetLastAccessTime.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(161)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
    public virtual extern ICkDateTime GetLastAccessDt([System.Runtime.InteropServices.InAttribute()] int index);
    
    /// <summary>
    /// The date comes first as an interface pointer and the file name second, the same order as
    /// SetRemoteFileDateTime.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(162)]
    public virtual extern int SetRemoteFileDt([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ICkDateTime dt, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string remoteFilename);
    
    /// <summary>
    /// Takes no arguments, like Connect, and returns an int.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(163)]
    public virtual extern int ConnectOnly();
    
    /// <summary>
    /// Takes no arguments, so it relies on a connection already held by the COM object. Managed
    /// code does not check that ConnectOnly ran first.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(164)]
    public virtual extern int LoginAfterConnectOnly();
  }
}
