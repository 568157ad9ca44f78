''' <summary>
''' Wraps a native utility library and two Win32 shell functions for .NET callers, and adds a few
''' pure .NET helpers for strings, dates, MP3 tags and prime numbers. Most native routines write
''' their text results into caller-supplied ANSI buffers. The public wrappers therefore allocate a
''' null-filled string, pass it through a Declare whose ByVal String parameter is copied back after
''' the call, and cut the result at the first null with StrStripLastNulls or StrStripLastNullsF.
''' Date wrappers split a .NET Date into year, month and day with DatePart before calling the native
''' calendar routines, and JulianDay and JulianToDate connect the Julian-day and year-week-day
''' functions to .NET dates. OpenDocumentFile is the one route to ShellExecute; OpenInternetURL and
''' OpenEmail validate natively before calling it, and every call that reaches it overwrites the
''' shared XAPI_OpenDocumentError. Input-length checks in the wrappers keep text within the fixed
''' buffer size each wrapper allocates.
''' </summary>
Module XAPI2000
    
    ''' <summary>
    ''' Receives the eight version-resource strings that GetFileVersionData copies out of its native
    ''' call, each already cut at its first null character.
    ''' </summary>
    Public Structure TFileVersionData
        Dim CompanyName As String
        Dim ProductName As String
        Dim ProductVersion As String
        Dim FileDescription As String
        Dim FileVersion As String
        Dim InternalName As String
        Dim Copyright As String
        Dim Comments As String
    End Structure
    ''' <summary>
    ''' Filled field by field by GetMP3TagData from the fixed-width tag block at the end of a file;
    ''' Genre holds the value of a single byte rather than text.
    ''' </summary>
    Public Structure TMP3Data
        Dim Songname As String
        Dim Artist As String
        Dim Album As String
        Dim Year As String
        Dim Comment As String
        Dim Genre As Integer
    End Structure
    
    ''' <summary>
    ''' Colours are packed as Win32 COLORREF values with red in the low byte, green in the middle
    ''' byte and blue in the high byte, so RGB_RED is 255 (&amp;HFF) and RGB_BLUE is 16711680
    ''' (&amp;HFF0000).
    ''' </summary>
    Public Const RGB_BLACK = 0
    Public Const RGB_DARKBLUE = 8388608
    Public Const RGB_DARKGREEN = 32768
    Public Const RGB_DARKCYAN = 8421376
    Public Const RGB_DARKRED = 128
    Public Const RGB_DARKMAGENTA = 8388736
    Public Const RGB_DARKYELLOW = 32896
    Public Const RGB_LIGRAY = 12632256
    Public Const RGB_GRAY = 8421504
    Public Const RGB_BLUE = 16711680
    Public Const RGB_GREEN = 65280
    Public Const RGB_CYAN = 16776960
    Public Const RGB_RED = 255
    Public Const RGB_MAGENTA = 16711935
    Public Const RGB_YELLOW = 65535
    Public Const RGB_WHITE = 16777215
    ''' <summary>
    ''' The picture constants fall into groups: codes below 100 report a file that could not be
    ''' opened or recognised, the 100 range names file formats and the 200 range names colour
    ''' systems.
    ''' </summary>
    Public Const PICT_CANTOPENFILE = 0
    Public Const PICT_UNKNOWN = 1
    Public Const PICT_UNKNOWN_COLOR = 2
    Public Const PICT_NOTJPEG = 10
    Public Const PICT_BMP = 101
    Public Const PICT_GIF = 102
    Public Const PICT_JPEG = 103
    Public Const PICT_TIFF = 104
    Public Const PICT_PNG = 105
    Public Const PICT_COLOR_BW = 201
    Public Const PICT_COLOR_RGB = 203
    Public Const PICT_COLOR_CMYK = 204
    ''' <summary>
    ''' These use the same numbering as the Win32 GetDriveType result, from unknown (0) through RAM
    ''' disk (6); compare DriveType's Integer result against them.
    ''' </summary>
    Public Const DT_DRIVE_UNKNOWN = 0
    Public Const DT_DRIVE_NO_ROOT_DIR = 1
    Public Const DT_DRIVE_REMOVABLE = 2
    Public Const DT_DRIVE_FIXED = 3
    Public Const DT_DRIVE_REMOTE = 4
    Public Const DT_DRIVE_CDROM = 5
    Public Const DT_DRIVE_RAMDISK = 6
    Public Const ASA_ALWAYS = 1 ' AutoStart The application always
    Public Const ASA_ONCE = 2  ' AutoStart The application once
    Public Const RA_RETURN_IMMEDIATELY = 1 ' When executing the application, function return immediately after the execution is started
    Public Const RA_RETURN_WHENIDLE = 2 ' When executing the application, function return when the application goes into an idle state
    Public Const RA_RETURN_WHENCLOSED = 3 ' When executing the application, function return when the application is terminated
    Public Const RA_RETURN_WHENCLOSED_ALLOWEVENTS = 4 ' Same as 3 but now allow other events as timer to occur
    ''' <summary>
    ''' Root-key selectors for the registry routines are small ordinals from 1 to 7, not the Win32
    ''' predefined HKEY handle values, so pass these constants as RotKey rather than any
    ''' Microsoft.Win32 handle.
    ''' </summary>
    Public Const XAPI_HKEY_CLASSES_ROOT = 1
    Public Const XAPI_HKEY_CURRENT_USER = 2
    Public Const XAPI_HKEY_LOCAL_MACHINE = 3
    Public Const XAPI_HKEY_USERS = 4
    Public Const XAPI_HKEY_PERFORMANCE_DATA = 5
    Public Const XAPI_HKEY_CURRENT_CONFIG = 6
    Public Const XAPI_HKEY_DYN_DATA = 7
    ''' <summary>
    ''' Organisation-type codes numbered 1 to 13 without gaps, to compare with the Integer result of
    ''' OrgnrType.
    ''' </summary>
    Public Const CNR_ENSKILD_FIRMA = 1
    Public Const CNR_AB = 2
    Public Const CNR_HB_KB = 3
    Public Const CNR_EKN_headerNING = 4
    Public Const CNR_STATLIG_MYNDIGHET = 5
    Public Const CNR_REG_STATLIG_MYNDIGHET = 6
    Public Const CNR_PRIMAR_KOMMUNER = 7
    Public Const CNR_KOMMUNALA_FORBUND = 8
    Public Const CNR_LANDSTING = 9
    Public Const CNR_ALLM_FORSAKRINGSKASSOR = 10
    Public Const CNR_SVENSKA_KYRKAN = 11
    Public Const CNR_ANSTALTER_HYPOTEK = 12
    Public Const CNR_STIFT_IDEELheaderNING = 13
    Public Const CCT_VISA = 1       ' Credit Card Type Visa
    Public Const CCT_AMERICAN_EXPRESS = 2   ' Credit Card Type American Express
    Public Const CCT_MASTERCARD = 3     ' Credit Card Type Mastercard
    Public Const CCT_DISCOVER = 4   ' Credit Card Type Discover
    ''' <summary>
    ''' CCT_GENERAL and CCT_UNKNOWN share the value 99, so a CreditCardType result of 99 equals the
    ''' general selector that CreditCardNrValid accepts.
    ''' </summary>
    Public Const CCT_GENERAL = 99 ' Used only with function CreditCardNrValid
    Public Const CCT_UNKNOWN = 99   ' Credit Card Type Unknown
    ''' <summary>
    ''' Upper bound for GetNearestPrimeNumber; its search loop stops one below this value.
    ''' </summary>
    Public Const PRIM_MAX_PRIME_NR = 99999999
    ''' <summary>
    ''' Shared result of the latest OpenDocumentFile call: 0 after a successful shell launch,
    ''' otherwise the raw ShellExecute return of 32 or less. OpenInternetURL and OpenEmail also
    ''' write it because they go through OpenDocumentFile; calls rejected before reaching
    ''' ShellExecute leave it as it was.
    ''' </summary>
    Public XAPI_OpenDocumentError As Integer
    
    ''' <summary>
    ''' Declarations ending in _x are raw entry points reached through Alias, and each has a public
    ''' wrapper below, usually of the same name, that owns the buffer handling. ByVal String
    ''' parameters are marshalled as ANSI text, and VB Declare statements copy the native writes
    ''' back into the string, which is why output strings are passed ByVal here.
    ''' </summary>
    Public Declare Function AdjustCompanyName_x Lib "XAPI2000.DLL" Alias "AdjustCompanyName" (ByVal S As String) As Boolean
    ''' <summary>
    ''' Routines without an _x form that take a String and return nothing, such as
    ''' AdjustDecimalDelimiter, StrUprF and StrPlace, have no wrapper; any change they make lands
    ''' directly in the caller's string, which must already be long enough to hold it.
    ''' </summary>
    Public Declare Sub AdjustDecimalDelimiter Lib "XAPI2000.DLL" (ByVal S As String)
    Public Declare Function AdjustTimeDifForDaylight Lib "XAPI2000.DLL" (ByVal Country1 As Integer, ByVal Country2 As Integer, ByVal Minutes As Integer) As Integer
    Public Declare Function AdjustTimeDifForDaylightSwe Lib "XAPI2000.DLL" (ByVal Country As Integer, ByVal Minutes As Integer) As Integer
    Public Declare Sub AppendBackslash_x Lib "XAPI2000.DLL" Alias "AppendBackslash" (ByVal FName As String)
    Public Declare Function AppendFile Lib "XAPI2000.DLL" (ByVal TargetFName As String, ByVal SourceFName As String) As Boolean
    Public Declare Function APIFunctionAvailable Lib "XAPI2000.DLL" (ByVal FuncName As String, ByVal DllName As String) As Boolean
    Public Declare Function BankgiroValid Lib "XAPI2000.DLL" (ByVal S As String) As Boolean
    ''' <summary>
    ''' The bit routines take X ByRef and update the caller's variable in place; BitTest takes X
    ''' ByVal and only reports.
    ''' </summary>
    Public Declare Sub BitSHL Lib "XAPI2000.DLL" (ByRef X As Integer, ByVal Count As Integer)
    Public Declare Sub BitSHR Lib "XAPI2000.DLL" (ByRef X As Integer, ByVal Count As Integer)
    Public Declare Sub BitROL Lib "XAPI2000.DLL" (ByRef X As Integer, ByVal Count As Integer)
    Public Declare Sub BitROR Lib "XAPI2000.DLL" (ByRef X As Integer, ByVal Count As Integer)
    Public Declare Sub BitSet Lib "XAPI2000.DLL" (ByRef X As Integer, ByVal Nr As Integer)
    Public Declare Sub BitClr Lib "XAPI2000.DLL" (ByRef X As Integer, ByVal Nr As Integer)
    Public Declare Function BitTest Lib "XAPI2000.DLL" (ByVal X As Integer, ByVal Nr As Integer) As Boolean
    ''' <summary>
    ''' CalcCnr, CnrValid and PackCnrToLong take identifiers as text, and the packed form is a
    ''' 32-bit Integer that UnPackLongToCnr turns back into text through its wrapper.
    ''' </summary>
    Public Declare Function CalcCnr Lib "XAPI2000.DLL" (ByVal S As String) As Integer
    Public Declare Function CDCloseDoor Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function CDOpenDoor Lib "XAPI2000.DLL" () As Boolean
    Public Declare Sub CenterWin Lib "XAPI2000.DLL" (ByVal hWnd As Integer)
    Public Declare Function ChangeFileExt Lib "XAPI2000.DLL" (ByVal FName As String, ByVal Ext As String) As Boolean
    Public Declare Sub ChangeFilenameExt_x Lib "XAPI2000.DLL" Alias "ChangeFilenameExt" (ByVal FName As String, ByVal Ext As String)
    Public Declare Function ClusterSize Lib "XAPI2000.DLL" (ByVal Drv As String) As Integer
    Public Declare Function CnrValid Lib "XAPI2000.DLL" (ByVal S As String) As Boolean
    Public Declare Function CompareColors Lib "XAPI2000.DLL" (ByVal Color1 As Integer, ByVal Color2 As Integer) As Integer
    ''' <summary>
    ''' RGBColor is ByRef so the native routine can store the parsed colour; the Boolean result
    ''' tells the wrapper whether the stored value is usable.
    ''' </summary>
    Public Declare Function ConvertHexStringToRGBValue_x Lib "XAPI2000.DLL" Alias "ConvertHexStringToRGBValue" (ByVal S As String, ByRef RGBColor As Integer) As Boolean
    Public Declare Sub ConvertLongToString_x Lib "XAPI2000.DLL" Alias "ConvertLongToString" (ByVal X As Integer, ByVal S As String, ByVal Radix As Integer)
    Public Declare Sub ConvertRGBValueToHexString_x Lib "XAPI2000.DLL" Alias "ConvertRGBValueToHexString" (ByVal RGBColor As Integer, ByVal S As String)
    Public Declare Function ConvertTextFileFromUnixToWin Lib "XAPI2000.DLL" (ByVal SrcFName As String, ByVal DestFName As String) As Boolean
    Public Declare Sub ConvertToLocaleNumberFormat_x Lib "XAPI2000.DLL" Alias "ConvertToLocaleNumberFormat" (ByVal S As String)
    Public Declare Function CreateAbsolutePathFromRelativePath_x Lib "XAPI2000.DLL" Alias "CreateAbsolutePathFromRelativePath" (ByVal sCurDir As String, ByVal sRelativePath As String, ByVal sAbsolutePath As String) As Boolean
    Public Declare Sub CreateCompactPath_x Lib "XAPI2000.DLL" Alias "CreateCompactPath" (ByVal FName As String, ByVal Limit As Integer)
    Public Declare Sub CreatePath_x Lib "XAPI2000.DLL" Alias "CreatePath" (ByVal Directory As String, ByVal FName As String, ByVal Path As String)
    Public Declare Sub CreateSystemPath_x Lib "XAPI2000.DLL" Alias "CreateSystemPath" (ByVal FName As String, ByVal Path As String)
    Public Declare Function CreateRegKey Lib "XAPI2000.DLL" (ByVal RotKey As Integer, ByVal SubKey As String) As Boolean
    Public Declare Function CreditCardCheckExpiryDate Lib "XAPI2000.DLL" (ByVal S As String) As Integer
    Public Declare Function CreditCardNrValid Lib "XAPI2000.DLL" (ByVal S As String, ByVal CCType As Integer) As Boolean
    Public Declare Function CreditCardType Lib "XAPI2000.DLL" (ByVal S As String) As Integer
    ''' <summary>
    ''' The Buf routines treat a String as raw storage and take its data length separately;
    ''' CryEncryptBuf also receives BufSize, the room it may fill, and both return an Integer rather
    ''' than a Boolean, with CryGetLastError as the separate error query.
    ''' </summary>
    Public Declare Function CryDecryptBuf Lib "XAPI2000.DLL" (ByVal Buf As String, ByVal DataSize As Integer, ByVal Key1 As Integer, ByVal Key2 As Integer) As Integer
    Public Declare Function CryDecryptFile Lib "XAPI2000.DLL" (ByVal SrcFile As String, ByVal DstFile As String, ByVal Key1 As Integer, ByVal Key2 As Integer) As Boolean
    Public Declare Function CryDecryptStr Lib "XAPI2000.DLL" (ByVal S As String, ByVal Key As Integer) As Boolean
    Public Declare Function CryDecryptText Lib "XAPI2000.DLL" (ByVal S As String, ByVal Key1 As Integer, ByVal Key2 As Integer) As Boolean
    Public Declare Function CryEncryptBuf Lib "XAPI2000.DLL" (ByVal Buf As String, ByVal DataSize As Integer, ByVal BufSize As Integer, ByVal Key1 As Integer, ByVal Key2 As Integer) As Integer
    Public Declare Function CryEncryptFile Lib "XAPI2000.DLL" (ByVal SrcFile As String, ByVal DstFile As String, ByVal Key1 As Integer, ByVal Key2 As Integer) As Boolean
    Public Declare Function CryEncryptStr Lib "XAPI2000.DLL" (ByVal S As String, ByVal Key As Integer) As Boolean
    Public Declare Function CryEncryptText Lib "XAPI2000.DLL" (ByVal S As String, ByVal Key1 As Integer, ByVal Key2 As Integer) As Boolean
    Public Declare Function CryGetLastError Lib "XAPI2000.DLL" () As Integer
    Public Declare Function CrySimpleDecryptFile Lib "XAPI2000.DLL" (ByVal SrcFile As String, ByVal DstFile As String) As Boolean
    Public Declare Function CrySimpleEncryptFile Lib "XAPI2000.DLL" (ByVal SrcFile As String, ByVal DstFile As String) As Boolean
    Public Declare Function DateValid Lib "XAPI2000.DLL" (ByVal Y As Integer, ByVal M As Integer, ByVal D As Integer) As Boolean
    ''' <summary>
    ''' The weekday numbering this returns drives DateNextTime and DateFormatStr, which map their
    ''' day prefixes onto the values 1 through 7.
    ''' </summary>
    Public Declare Function DayOfWeek_x Lib "XAPI2000.DLL" Alias "DayOfWeek" (ByVal Y As Integer, ByVal M As Integer, ByVal D As Integer) As Integer
    Public Declare Function DeleteRegKey Lib "XAPI2000.DLL" (ByVal RotKey As Integer, ByVal SubKey As String) As Boolean
    Public Declare Function DeleteRegVal Lib "XAPI2000.DLL" (ByVal RotKey As Integer, ByVal SubKey As String, ByVal ValName As String) As Boolean
    Public Declare Function DelTree_x Lib "XAPI2000.DLL" Alias "DelTree" (ByVal Directory As String, ByVal ContainStr As String, ByVal Mode As Integer) As Boolean
    Public Declare Function DirCreate Lib "XAPI2000.DLL" (ByVal Directory As String) As Boolean
    Public Declare Function DirExists Lib "XAPI2000.DLL" (ByVal Directory As String) As Boolean
    ''' <summary>
    ''' DiskFree and DiskSize return a 64-bit Long byte count, while the KB variants return a 32-bit
    ''' Integer; the wrappers below only forward the Long versions.
    ''' </summary>
    Public Declare Function DiskFree_x Lib "XAPI2000.DLL" Alias "DiskFree" (ByVal Drv As String) As Long
    Public Declare Function DiskFreeKB Lib "XAPI2000.DLL" (ByVal Drv As String) As Integer
    Public Declare Function DiskSize_x Lib "XAPI2000.DLL" Alias "DiskSize" (ByVal Drv As String) As Long
    Public Declare Function DiskSizeKB Lib "XAPI2000.DLL" (ByVal Drv As String) As Integer
    Public Declare Function DriveType Lib "XAPI2000.DLL" (ByVal Drv As String) As Integer
    Public Declare Function EmailAddressValid_x Lib "XAPI2000.DLL" Alias "EmailAddressValid" (ByVal EmailAddress As String) As Boolean
    Public Declare Function ExploreFolder Lib "XAPI2000.DLL" (ByVal Folder As String) As Boolean
    Public Declare Sub ExtractDirectory_x Lib "XAPI2000.DLL" Alias "ExtractDirectory" (ByVal Path As String, ByVal Directory As String)
    Public Declare Sub ExtractFilename_x Lib "XAPI2000.DLL" Alias "ExtractFilename" (ByVal Path As String, ByVal FName As String)
    Public Declare Sub ExtractFilenameExt_x Lib "XAPI2000.DLL" Alias "ExtractFilenameExt" (ByVal Path As String, ByVal Ext As String)
    Public Declare Sub ExtractNamePart_x Lib "XAPI2000.DLL" Alias "ExtractNamePart" (ByVal Path As String, ByVal NamePart As String)
    Public Declare Function FileContainsVersionData Lib "XAPI2000.DLL" (ByVal FName As String) As Boolean
    Public Declare Function FileExists Lib "XAPI2000.DLL" (ByVal FName As String) As Boolean
    Public Declare Function FileSpace Lib "XAPI2000.DLL" (ByVal FSize As Integer, ByVal CluSize As Integer) As Integer
    Public Declare Function FindTextInFile Lib "XAPI2000.DLL" (ByVal FName As String, ByVal S As String, ByVal CaseSensitive As Boolean) As Integer
    Public Declare Function ForceDeleteFile Lib "XAPI2000.DLL" (ByVal FName As String) As Boolean
    Public Declare Sub ForceRemoveDir Lib "XAPI2000.DLL" (ByVal Directory As String)
    Public Declare Function GetAssociatedApp_x Lib "XAPI2000.DLL" Alias "GetAssociatedApp" (ByVal Ext As String, ByVal CmdLine As String) As Boolean
    Public Declare Function GetCentralProcessorSpeed Lib "XAPI2000.DLL" () As Double
    Public Declare Sub GetCentralProcessorType_x Lib "XAPI2000.DLL" Alias "GetCentralProcessorType" (ByVal Processor As String, ByVal VendorId As String)
    Public Declare Sub GetCommonFilesDir_x Lib "XAPI2000.DLL" Alias "GetCommonFilesDir" (ByVal Directory As String)
    ''' <summary>
    ''' Five ByRef Integers receive year, month, day, hour and minute, which
    ''' GetDaylightTransitionDate and GetStandardTransitionDate reassemble into a Date.
    ''' </summary>
    Public Declare Sub GetDaylightTransitionDate_x Lib "XAPI2000.DLL" Alias "GetDaylightTransitionDate" (ByRef Year As Integer, ByRef Month As Integer, ByRef Day As Integer, ByRef Hour As Integer, ByRef Minute As Integer)
    Public Declare Sub GetDayOfWeekStr_x Lib "XAPI2000.DLL" Alias "GetDayOfWeekStr" (ByVal Y As Integer, ByVal M As Integer, ByVal D As Integer, ByVal S As String)
    Public Declare Sub GetDesktopDir_x Lib "XAPI2000.DLL" Alias "GetDesktopDir" (ByVal Directory As String)
    Public Declare Function GetDisplayBitsPerPixel Lib "XAPI2000.DLL" () As Integer
    Public Declare Function GetDisplayCharSize Lib "XAPI2000.DLL" () As Integer
    Public Declare Function GetDisplayNumColors Lib "XAPI2000.DLL" () As Double
    Public Declare Sub GetFieldValueFromText_x Lib "XAPI2000.DLL" Alias "GetFieldValueFromText" (ByVal sText As String, ByVal sFieldName As String, ByVal sSep As String, ByVal sFieldData As String)
    Public Declare Function GetFileSystem_x Lib "XAPI2000.DLL" Alias "GetFileSystem" (ByVal Drv As String, ByVal FS As String) As Boolean
    Public Declare Function GetFileVersionData_x Lib "XAPI2000.DLL" Alias "GetFileVersionData" (ByVal FName As String, ByVal CompanyName As String, ByVal ProductName As String, ByVal ProductVer As String, ByVal FileDesc As String, ByVal FileVer As String, ByVal InternalName As String, ByVal Copyright As String, ByVal Comments As String) As Boolean
    Public Declare Function GetFileVersionNumber Lib "XAPI2000.DLL" (ByVal FName As String, ByRef VNR_MS As Integer, ByRef VNR_LS As Integer) As Boolean
    Public Declare Function GetFilenameExtDescription_x Lib "XAPI2000.DLL" Alias "GetFilenameExtDescription" (ByVal Ext As String, ByVal Desc As String) As Boolean
    Public Declare Sub GetFirstCdRomDrive_x Lib "XAPI2000.DLL" Alias "GetFirstCdRomDrive" (ByVal Drv As String)
    Public Declare Function GetFirstSpecWeekDay Lib "XAPI2000.DLL" (ByVal WD As Integer, ByVal Year As Integer, ByVal Month As Integer) As Integer
    Public Declare Sub GetFontDir_x Lib "XAPI2000.DLL" Alias "GetFontDir" (ByVal Directory As String)
    Public Declare Function GetFontInformation_x Lib "XAPI2000.DLL" Alias "GetFontInformation" (ByVal Index As Integer, ByVal sFontName As String, ByVal sFontFileName As String) As Boolean
    Public Declare Function GetFontFamilyInformation_x Lib "XAPI2000.DLL" Alias "GetFontFamilyInformation" (ByVal sFontFamilyName As String, ByVal Index As Integer, ByVal sFontFullName As String) As Boolean
    Public Declare Sub GetHolidayStr_x Lib "XAPI2000.DLL" Alias "GetHolidayStr" (ByVal Code As Integer, ByVal S As String)
    Public Declare Function GetJPEGColorSystem Lib "XAPI2000.DLL" (ByVal FName As String) As Integer
    Public Declare Function GetLastSpecWeekDay Lib "XAPI2000.DLL" (ByVal WD As Integer, ByVal Year As Integer, ByVal Month As Integer) As Integer
    Public Declare Sub GetLocaleCountryID_x Lib "XAPI2000.DLL" Alias "GetLocaleCountryID" (ByVal S As String)
    Public Declare Sub GetLocaleCountryStr_x Lib "XAPI2000.DLL" Alias "GetLocaleCountryStr" (ByVal S As String)
    Public Declare Sub GetLocaleCurrency_x Lib "XAPI2000.DLL" Alias "GetLocaleCurrency" (ByVal S As String)
    Public Declare Sub GetLocaleDateFormat_x Lib "XAPI2000.DLL" Alias "GetLocaleDateFormat" (ByVal S As String)
    Public Declare Sub GetLocaleDateSep_x Lib "XAPI2000.DLL" Alias "GetLocaleDateSep" (ByVal S As String)
    Public Declare Sub GetLocaleDecimalDelimiter_x Lib "XAPI2000.DLL" Alias "GetLocaleDecimalDelimiter" (ByVal S As String)
    Public Declare Sub GetLocaleLanguageID_x Lib "XAPI2000.DLL" Alias "GetLocaleLanguageID" (ByVal S As String)
    Public Declare Sub GetLocaleLanguageStr_x Lib "XAPI2000.DLL" Alias "GetLocaleLanguageStr" (ByVal S As String)
    Public Declare Sub GetLocaleThousandDelimiter_x Lib "XAPI2000.DLL" Alias "GetLocaleThousandDelimiter" (ByVal S As String)
    Public Declare Sub GetLocaleTimeFormat_x Lib "XAPI2000.DLL" Alias "GetLocaleTimeFormat" (ByVal S As String)
    Public Declare Sub GetLocaleTimeSep_x Lib "XAPI2000.DLL" Alias "GetLocaleTimeSep" (ByVal S As String)
    Public Declare Sub GetLocaleTimeZoneStr_x Lib "XAPI2000.DLL" Alias "GetLocaleTimeZoneStr" (ByVal S As String)
    Public Declare Function GetMemoryAvailPhys Lib "XAPI2000.DLL" () As Integer
    Public Declare Function GetMemoryAvailVirtual Lib "XAPI2000.DLL" () As Integer
    Public Declare Function GetMemoryTotalPhys Lib "XAPI2000.DLL" () As Integer
    Public Declare Function GetMemoryTotalVirtual Lib "XAPI2000.DLL" () As Integer
    Public Declare Sub GetMonthStr_x Lib "XAPI2000.DLL" Alias "GetMonthStr" (ByVal M As Integer, ByVal S As String)
    Public Declare Sub GetMyDocumentsDir_x Lib "XAPI2000.DLL" Alias "GetMyDocumentsDir" (ByVal Directory As String)
    Public Declare Sub GetMyPicturesDir_x Lib "XAPI2000.DLL" Alias "GetMyPicturesDir" (ByVal Directory As String)
    Public Declare Function GetOfficeVersion Lib "XAPI2000.DLL" () As Integer
    Public Declare Sub GetOfficeVersionAsStr_x Lib "XAPI2000.DLL" Alias "GetOfficeVersionAsStr" (ByVal S As String)
    Public Declare Function GetOutlookVersion Lib "XAPI2000.DLL" () As Integer
    Public Declare Function GetOutlookBitness Lib "XAPI2000.DLL" () As Integer
    Public Declare Function GetPictureFileDimensions Lib "XAPI2000.DLL" (ByVal FName As String, ByRef PicWidth As Integer, ByRef PicHeight As Integer) As Boolean
    Public Declare Function GetPictureFileType Lib "XAPI2000.DLL" (ByVal FName As String) As Integer
    Public Declare Sub GetPosForStrAtIndex Lib "XAPI2000.DLL" (ByVal sDataRow As String, ByVal sSep As String, ByVal Index As Integer, ByRef iPos As Integer, ByRef iLen As Integer)
    Public Declare Sub GetProgramFilesDir_x Lib "XAPI2000.DLL" Alias "GetProgramFilesDir" (ByVal Directory As String)
    Public Declare Function GetRegKeyStr_x Lib "XAPI2000.DLL" Alias "GetRegKeyStr" (ByVal RotKey As Integer, ByVal SubKey As String, ByVal ValName As String, ByVal S As String) As Boolean
    Public Declare Function GetRegKeyVal Lib "XAPI2000.DLL" (ByVal RotKey As Integer, ByVal SubKey As String, ByVal ValName As String, ByRef V As Integer) As Boolean
    ''' <summary>
    ''' Screen width and height come back through ByRef 16-bit Short values, not Integer.
    ''' </summary>
    Public Declare Sub GetScreenResolution Lib "XAPI2000.DLL" (ByRef ScreenWidth As Short, ByRef ScreenHeight As Short)
    Public Declare Sub GetSpecialDayStr_x Lib "XAPI2000.DLL" Alias "GetSpecialDayStr" (ByVal Code As Integer, ByVal S As String)
    Public Declare Sub GetStandardTransitionDate_x Lib "XAPI2000.DLL" Alias "GetStandardTransitionDate" (ByRef Year As Integer, ByRef Month As Integer, ByRef Day As Integer, ByRef Hour As Integer, ByRef Minute As Integer)
    Public Declare Sub GetSysAppDataDirectory_x Lib "XAPI2000.DLL" Alias "GetSysAppDataDirectory" (ByVal Directory As String)
    Public Declare Sub GetSysLocalAppDataDirectory_x Lib "XAPI2000.DLL" Alias "GetSysLocalAppDataDirectory" (ByVal Directory As String)
    Public Declare Sub GetSysTemplatesDirectory_x Lib "XAPI2000.DLL" Alias "GetSysTemplatesDirectory" (ByVal Directory As String)
    Public Declare Sub GetSystemDir_x Lib "XAPI2000.DLL" Alias "GetSystemDir" (ByVal Directory As String)
    Public Declare Sub GetSystemStartupTime_x Lib "XAPI2000.DLL" Alias "GetSystemStartupTime" (ByRef Y As Integer, ByRef Mo As Integer, ByRef D As Integer, ByRef H As Integer, ByRef M As Integer, ByRef S As Integer)
    Public Declare Sub GetTemporaryDir_x Lib "XAPI2000.DLL" Alias "GetTemporaryDir" (ByVal Directory As String)
    Public Declare Function GetTimeZoneDif Lib "XAPI2000.DLL" (ByVal CountryNr1 As Integer, ByVal CountryNr2 As Integer) As Integer
    Public Declare Function GetTimeZoneDifSwe Lib "XAPI2000.DLL" (ByVal CountryNr As Integer) As Integer
    Public Declare Function GetUTCTimeZoneDif Lib "XAPI2000.DLL" () As Integer
    Public Declare Function GetVolumeName_x Lib "XAPI2000.DLL" Alias "GetVolumeName" (ByVal Drv As String, ByVal VolLabel As String) As Boolean
    Public Declare Sub GetWinVersionAsStr_x Lib "XAPI2000.DLL" Alias "GetWinVersionAsStr" (ByVal S As String)
    Public Declare Sub GetWindowsDir_x Lib "XAPI2000.DLL" Alias "GetWindowsDir" (ByVal Directory As String)
    Public Declare Sub GetWindowsRegisteredOwner_x Lib "XAPI2000.DLL" Alias "GetWindowsRegisteredOwner" (ByVal Name As String, ByVal Company As String)
    Public Declare Function GetWinXBorderWidth Lib "XAPI2000.DLL" () As Integer
    Public Declare Function HiByte Lib "XAPI2000.DLL" (ByVal X As Short) As Byte
    Public Declare Function HideFormCaption Lib "XAPI2000.DLL" (ByVal hWnd As Integer, ByVal ShowState As Boolean) As Boolean
    Public Declare Sub HideWinDesktop Lib "XAPI2000.DLL" (ByVal ShowState As Boolean)
    Public Declare Sub HideWinTaskBar Lib "XAPI2000.DLL" (ByVal ShowState As Boolean)
    Public Declare Sub HiResTimer_Start Lib "XAPI2000.DLL" ()
    Public Declare Function HiResTimer_GetElapsedTime Lib "XAPI2000.DLL" () As Integer
    ''' <summary>
    ''' The timer frequency is a 64-bit Long, while the elapsed-time routine above returns a 32-bit
    ''' Integer.
    ''' </summary>
    Public Declare Function HiResTimer_GetFrequency_x Lib "XAPI2000.DLL" Alias "HiResTimer_GetFrequency" () As Long
    Public Declare Function HiWord Lib "XAPI2000.DLL" (ByVal X As Integer) As Short
    Public Declare Function HMSToSec Lib "XAPI2000.DLL" (ByVal H As Integer, ByVal M As Integer, ByVal S As Integer) As Integer
    Public Declare Function HolidayCode_x Lib "XAPI2000.DLL" Alias "HolidayCode" (ByVal Y As Integer, ByVal M As Integer, ByVal D As Integer) As Integer
    Public Declare Function Inch_To_mm Lib "XAPI2000.DLL" (ByVal X As Double) As Double
    Public Declare Sub InsertBackslash_x Lib "XAPI2000.DLL" Alias "InsertBackslash" (ByVal S As String)
    Public Declare Sub InsertDriveName_x Lib "XAPI2000.DLL" Alias "InsertDriveName" (ByVal Path As String, ByVal Drv As String)
    Public Declare Function Is64BitWindows Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsApplicationActive Lib "XAPI2000.DLL" (ByVal ProcessID As Integer) As Boolean
    Public Declare Function IsCdRomDrive Lib "XAPI2000.DLL" (ByVal Drv As String) As Boolean
    Public Declare Function IsDaylightPeriodNow Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsEven Lib "XAPI2000.DLL" (ByVal X As Integer) As Boolean
    Public Declare Function IsExeFileRunning Lib "XAPI2000.DLL" (ByVal ExeFName As String) As Boolean
    Public Declare Function IsFloppyDrive Lib "XAPI2000.DLL" (ByVal Drv As String) As Boolean
    Public Declare Function IsHarddiskDrive Lib "XAPI2000.DLL" (ByVal Drv As String) As Boolean
    Public Declare Function IsLeapYear Lib "XAPI2000.DLL" (ByVal Y As Integer) As Boolean
    Public Declare Function IsNETInstalled Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsNET11Installed Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsNET20Installed Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsNET30Installed Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsNET35Installed Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsNET40Installed Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsNetworkDrive Lib "XAPI2000.DLL" (ByVal Drv As String) As Boolean
    Public Declare Function IsOdd Lib "XAPI2000.DLL" (ByVal X As Integer) As Boolean
    Public Declare Function IsPrimeNumber Lib "XAPI2000.DLL" (ByVal X As Integer) As Boolean
    Public Declare Function IsUnixTextFile Lib "XAPI2000.DLL" (ByVal FName As String) As Boolean
    Public Declare Function IsWindowActive Lib "XAPI2000.DLL" (ByVal ClassName As String) As Boolean
    Public Declare Function IsWindows2000 Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindows7 Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindows8 Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindows95 Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindows98 Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindowsME Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindowsNT Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindowsServer2003 Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindowsServer2008 Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindowsVista Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindowsXP Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function IsWindowsBasicFont Lib "XAPI2000.DLL" (ByVal FontName As String) As Boolean
    ''' <summary>
    ''' JulianDay_x and JulianToDate_x are the bridge between the Date-based wrappers and the Julian
    ''' and year-week-day routines further down.
    ''' </summary>
    Public Declare Function JulianDay_x Lib "XAPI2000.DLL" Alias "JulianDay" (ByVal Y As Integer, ByVal M As Integer, ByVal D As Integer) As Integer
    Public Declare Function JulianDayNow Lib "XAPI2000.DLL" () As Integer
    Public Declare Function JulianToDate_x Lib "XAPI2000.DLL" Alias "JulianToDate" (ByVal JDay As Integer, ByRef Y As Integer, ByRef M As Integer, ByRef D As Integer) As Boolean
    Public Declare Function LastDay Lib "XAPI2000.DLL" (ByVal Y As Integer, ByVal M As Integer) As Integer
    Public Declare Function LoByte Lib "XAPI2000.DLL" (ByVal X As Short) As Byte
    Public Declare Function LoWord Lib "XAPI2000.DLL" (ByVal X As Integer) As Short
    Public Declare Function MakeFileBackup Lib "XAPI2000.DLL" (ByVal FName As String, ByVal Ext As String) As Boolean
    Public Declare Sub MouseShowCursor Lib "XAPI2000.DLL" (ByVal ShowState As Boolean)
    Public Declare Sub MouseSetCursorPos Lib "XAPI2000.DLL" (ByVal X As Integer, ByVal Y As Integer)
    Public Declare Sub MouseClipCursor Lib "XAPI2000.DLL" (ByVal Left As Integer, ByVal Top As Integer, ByVal Right As Integer, ByVal Bottom As Integer)
    Public Declare Sub MouseClickLeftButton Lib "XAPI2000.DLL" ()
    Public Declare Sub MouseClickRightButton Lib "XAPI2000.DLL" ()
    Public Declare Function MultiFileCopy Lib "XAPI2000.DLL" (ByVal SourceFiles As String, ByVal DestDir As String) As Boolean
    Public Declare Function MultiFileDelete Lib "XAPI2000.DLL" (ByVal Files As String) As Boolean
    Public Declare Function MultiFileMove Lib "XAPI2000.DLL" (ByVal SourceFiles As String, ByVal DestDir As String) As Boolean
    Public Declare Function mm_to_Inch Lib "XAPI2000.DLL" (ByVal X As Double) As Double
    Public Declare Function OrgnrType Lib "XAPI2000.DLL" (ByVal S As String) As Integer
    Public Declare Function OrgnrValid Lib "XAPI2000.DLL" (ByVal S As String) As Boolean
    Public Declare Function PackCnrToLong Lib "XAPI2000.DLL" (ByVal S As String) As Integer
    Public Declare Sub PickFirstAndLastName_x Lib "XAPI2000.DLL" Alias "PickFirstAndLastName" (ByVal sName As String, ByVal sFirstName As String, ByVal sLastName As String)
    Public Declare Sub PickFirstAndLastAndMiddleName_x Lib "XAPI2000.DLL" Alias "PickFirstAndLastAndMiddleName" (ByVal sName As String, ByVal sFirstName As String, ByVal sMidName As String, ByVal sLastName As String)
    Public Declare Function PnrValid Lib "XAPI2000.DLL" (ByVal S As String) As Boolean
    Public Declare Function PnrValidX Lib "XAPI2000.DLL" (ByVal S As String) As Boolean
    Public Declare Function PostgiroValid Lib "XAPI2000.DLL" (ByVal S As String) As Boolean
    Public Declare Function PswGetLastError Lib "XAPI2000.DLL" () As Integer
    Public Declare Function PswLoadPassword_x Lib "XAPI2000.DLL" Alias "PswLoadPassword" (ByVal FName As String, ByVal Psw As String, ByVal Key1 As Integer, ByVal Key2 As Integer) As Boolean
    Public Declare Function PswSavePassword Lib "XAPI2000.DLL" (ByVal FName As String, ByVal Psw As String, ByVal Key1 As Integer, ByVal Key2 As Integer) As Boolean
    Public Declare Function ReadCentralProcessorSpeed Lib "XAPI2000.DLL" () As Integer
    ''' <summary>
    ''' Buffer receives raw file bytes rather than text, so its wrapper keeps the first BytesToRead
    ''' characters instead of cutting at the first null.
    ''' </summary>
    Public Declare Function ReadFileDataBytes_x Lib "XAPI2000.DLL" Alias "ReadFileDataBytes" (ByVal FName As String, ByVal StartOffset As Integer, ByVal BytesToRead As Integer, ByVal Buffer As String) As Boolean
    Public Declare Function RegKeyExists Lib "XAPI2000.DLL" (ByVal RotKey As Integer, ByVal SubKey As String) As Boolean
    Public Declare Sub RemoveDupBackslashes_x Lib "XAPI2000.DLL" Alias "RemoveDupBackslashes" (ByVal FName As String)
    Public Declare Sub RemoveDupBackslashesEx_x Lib "XAPI2000.DLL" Alias "RemoveDupBackslashesEx" (ByVal FName As String)
    Public Declare Sub RemoveLastBackslash_x Lib "XAPI2000.DLL" Alias "RemoveLastBackslash" (ByVal FName As String)
    Public Declare Function RemoveWriteProtAttribute Lib "XAPI2000.DLL" (ByVal FName As String) As Boolean
    Public Declare Function RunApplication Lib "XAPI2000.DLL" (ByVal FName As String, ByVal Flags As Integer) As Boolean
    Public Declare Function RunApplicationEx Lib "XAPI2000.DLL" (ByVal FName As String, ByVal Parameters As String, ByRef ProcessID As Integer) As Boolean
    Public Declare Function SecToHMS Lib "XAPI2000.DLL" (ByVal Seconds As Integer, ByRef H As Integer, ByRef M As Integer, ByRef S As Integer) As Boolean
    Public Declare Function SetAutoStartApp Lib "XAPI2000.DLL" (ByVal AppName As String, ByVal FName As String, ByVal Flags As Integer) As Boolean
    Public Declare Function SetFileDateTime Lib "XAPI2000.DLL" (ByVal FName As String, ByVal Y As Integer, ByVal Mo As Integer, ByVal D As Integer, ByVal H As Integer, ByVal M As Integer, ByVal S As Integer) As Boolean
    Public Declare Function SetFileDateTime_Creation Lib "XAPI2000.DLL" (ByVal FName As String, ByVal Y As Integer, ByVal Mo As Integer, ByVal D As Integer, ByVal H As Integer, ByVal M As Integer, ByVal S As Integer) As Boolean
    Public Declare Function SetFileDateTime_Now Lib "XAPI2000.DLL" (ByVal FName As String) As Boolean
    Public Declare Sub SetListBoxTabs Lib "XAPI2000.DLL" (ByVal hWnd As Integer, ByVal T1 As Integer, ByVal T2 As Integer, ByVal T3 As Integer, ByVal T4 As Integer, ByVal T5 As Integer)
    Public Declare Function SetRegKeyStr Lib "XAPI2000.DLL" (ByVal RotKey As Integer, ByVal SubKey As String, ByVal ValName As String, ByVal S As String) As Boolean
    Public Declare Function SetRegKeyVal Lib "XAPI2000.DLL" (ByVal RotKey As Integer, ByVal SubKey As String, ByVal ValName As String, ByVal V As Integer) As Boolean
    Public Declare Function SetVolumeName Lib "XAPI2000.DLL" (ByVal Drv As String, ByVal VolLabel As String) As Boolean
    Public Declare Sub SetWindowNotTopMost Lib "XAPI2000.DLL" (ByVal hWnd As Integer)
    Public Declare Sub SetWindowTopMost Lib "XAPI2000.DLL" (ByVal hWnd As Integer)
    Public Declare Function SetWriteProtAttribute Lib "XAPI2000.DLL" (ByVal FName As String) As Boolean
    Public Declare Function SpecialDayCode_x Lib "XAPI2000.DLL" Alias "SpecialDayCode" (ByVal Y As Integer, ByVal M As Integer, ByVal D As Integer) As Integer
    Public Declare Sub SplitRGBColor Lib "XAPI2000.DLL" (ByVal RGBColor As Integer, ByRef R As Integer, ByRef G As Integer, ByRef B As Integer)
    Public Declare Sub StrBetween_x Lib "XAPI2000.DLL" Alias "StrBetween" (ByVal S As String, ByVal RS As String, ByVal StartStr As String, ByVal EndStr As String)
    Public Declare Function StrCount Lib "XAPI2000.DLL" (ByVal S As String, ByVal CntStr As String) As Integer
    Public Declare Sub StrDel_x Lib "XAPI2000.DLL" Alias "StrDel" (ByVal S As String, ByVal Index As Integer, ByVal Count As Integer)
    Public Declare Sub StrDelSpc_x Lib "XAPI2000.DLL" Alias "StrDelSpc" (ByVal S As String)
    Public Declare Sub StrDelStr_x Lib "XAPI2000.DLL" Alias "StrDelStr" (ByVal SubStr As String, ByVal S As String)
    Public Declare Sub StrIns_x Lib "XAPI2000.DLL" Alias "StrIns" (ByVal SubStr As String, ByVal S As String, ByVal Index As Integer)
    Public Declare Sub StrInsC_x Lib "XAPI2000.DLL" Alias "StrInsC" (ByVal SubStr As String, ByVal S As String, ByVal Index As Integer, ByVal Count As Integer)
    Public Declare Sub StrPlace Lib "XAPI2000.DLL" (ByVal SubStr As String, ByVal S As String, ByVal Index As Integer)
    Public Declare Sub StrRep_x Lib "XAPI2000.DLL" Alias "StrRep" (ByVal OldStr As String, ByVal NewStr As String, ByVal S As String)
    Public Declare Sub StrRnd_x Lib "XAPI2000.DLL" Alias "StrRnd" (ByVal S As String, ByVal SLen As Integer, ByVal LowAscii As Integer, ByVal HighAscii As Integer)
    Public Declare Sub StrUprF Lib "XAPI2000.DLL" (ByVal S As String)
    Public Declare Sub StrUprFW Lib "XAPI2000.DLL" (ByVal S As String)
    Public Declare Sub StrUprFWX Lib "XAPI2000.DLL" (ByVal S As String)
    ''' <summary>
    ''' The StringBuilder_ routines take no handle, so whatever they build is one process-wide text;
    ''' the ToString wrapper reads StringBuilder_Length first to size its buffer.
    ''' </summary>
    Public Declare Function StringBuilder_Initialize Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function StringBuilder_Dispose Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function StringBuilder_Append Lib "XAPI2000.DLL" (ByVal S As String) As Boolean
    Public Declare Function StringBuilder_Length Lib "XAPI2000.DLL" () As Integer
    Public Declare Function StringBuilder_ToString_x Lib "XAPI2000.DLL" Alias "StringBuilder_ToString" (ByVal S As String, ByVal MaxLen As Integer) As Boolean
    Public Declare Sub Swap Lib "XAPI2000.DLL" (ByRef A As Integer, ByRef B As Integer)
    Public Declare Sub SwapL Lib "XAPI2000.DLL" (ByRef A As Integer, ByRef B As Integer)
    Public Declare Function TerminateApplication Lib "XAPI2000.DLL" (ByVal ProcessID As Integer, ByVal TimeOut As Integer) As Boolean
    Public Declare Sub TextRotate Lib "XAPI2000.DLL" (ByVal hDC As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal Angle As Integer, ByVal S As String)
    Public Declare Sub TextVertical Lib "XAPI2000.DLL" (ByVal hDC As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal S As String)
    Public Declare Sub TimeFormatStr_x Lib "XAPI2000.DLL" Alias "TimeFormatStr" (ByVal S As String, ByVal Separator As String, ByVal UseSeconds As Integer)
    Public Declare Function TimeValid Lib "XAPI2000.DLL" (ByVal H As Integer, ByVal M As Integer, ByVal S As Integer) As Boolean
    Public Declare Sub UnPackLongToCnr_x Lib "XAPI2000.DLL" Alias "UnPackLongToCnr" (ByVal Cnr As Integer, ByVal S As String)
    Public Declare Function URLAddressValid_x Lib "XAPI2000.DLL" Alias "URLAddressValid" (ByVal URL As String) As Boolean
    Public Declare Function VolumeSerialNumber Lib "XAPI2000.DLL" (ByVal Drv As String) As Integer
    Public Declare Function WeekNr_x Lib "XAPI2000.DLL" Alias "WeekNr" (ByVal Y As Integer, ByVal M As Integer, ByVal D As Integer) As Integer
    Public Declare Function WeekNrValid Lib "XAPI2000.DLL" (ByVal Y As Integer, ByVal WNr As Integer) As Boolean
    Public Declare Function WindowsExit Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function WindowsReboot Lib "XAPI2000.DLL" () As Boolean
    Public Declare Function XAPIGetVersion Lib "XAPI2000.DLL" () As Double
    ''' <summary>
    ''' The XPNr routines take no handle either, so the table they create, load and unload is a
    ''' single table shared by the whole process.
    ''' </summary>
    Public Declare Function XPNrCreateTable Lib "XAPI2000.DLL" (ByVal SrcFName As String, ByVal TableFName As String) As Integer
    Public Declare Sub XPNrFormatPnr_x Lib "XAPI2000.DLL" Alias "XPNrFormatPnr" (ByVal PostNr As String, ByVal IncludeSpace As Boolean)
    Public Declare Function XPNrGetPlace_x Lib "XAPI2000.DLL" Alias "XPNrGetPlace" (ByVal PostNr As String, ByVal Place As String) As Integer
    Public Declare Function XPNrLoadTable Lib "XAPI2000.DLL" (ByVal TableFName As String) As Integer
    Public Declare Function XPNrPnrValid Lib "XAPI2000.DLL" (ByVal PostNr As String) As Boolean
    Public Declare Sub XPNrSetPlaceSourcePos Lib "XAPI2000.DLL" (ByVal Pos As Integer)
    Public Declare Sub XPNrSetSrcLineWidth Lib "XAPI2000.DLL" (ByVal LineWidth As Integer)
    Public Declare Sub XPNrUnloadTable Lib "XAPI2000.DLL" ()
    ''' <summary>
    ''' YWDAdd, YWDSub and YWDDif overwrite their first, ByRef year-week-weekday triple, and
    ''' YWDFromJulian and YWDGetNow fill theirs the same way.
    ''' </summary>
    Public Declare Sub YWDAdd Lib "XAPI2000.DLL" (ByRef Y As Integer, ByRef WNr As Integer, ByRef WDay As Integer, ByVal Weeks As Integer, ByVal Days As Integer)
    Public Declare Sub YWDDif Lib "XAPI2000.DLL" (ByRef Y1 As Integer, ByRef WNr1 As Integer, ByRef WDay1 As Integer, ByVal Y2 As Integer, ByVal WNr2 As Integer, ByVal WDay2 As Integer)
    Public Declare Function YWDFromJulian Lib "XAPI2000.DLL" (ByVal JDay As Integer, ByRef Y As Integer, ByRef WNr As Integer, ByRef WDay As Integer) As Boolean
    Public Declare Sub YWDGetNow Lib "XAPI2000.DLL" (ByRef Y As Integer, ByRef WNr As Integer, ByRef WDay As Integer)
    Public Declare Sub YWDSub Lib "XAPI2000.DLL" (ByRef Y As Integer, ByRef WNr As Integer, ByRef WDay As Integer, ByVal Weeks As Integer, ByVal Days As Integer)
    Public Declare Function YWDToJulian Lib "XAPI2000.DLL" (ByVal Y As Integer, ByVal WNr As Integer, ByVal WDay As Integer) As Integer
    Public Declare Function YWDValid Lib "XAPI2000.DLL" (ByVal Y As Integer, ByVal WNr As Integer, ByVal WDay As Integer) As Boolean
    ''' <summary>
    ''' ShellExecuteA takes ANSI strings and returns a value above 32 on success and 32 or less as
    ''' an error code, which OpenDocumentFile relies on.
    ''' </summary>
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    ''' <summary>
    ''' PathRelativePathToA writes the relative path into its first argument and returns nonzero on
    ''' success, zero when no relative path can be formed.
    ''' </summary>
    Public Declare Function PathRelativePathTo Lib "shlwapi.dll" Alias "PathRelativePathToA" (ByVal pszPath As String, ByVal pszFrom As String, ByVal dwAttrFrom As Integer, ByVal pszTo As String, ByVal dwAttrTo As Integer) As Integer
    
    ' __________________________________________________________________________________________________
    Public Sub StrStripLastNulls(ByRef S As String)
        Dim I As Integer
        I = InStr(1, S, Chr(0))
        If I > 1 Then S = Left$(S, I - 1)
        If I = 1 Then S = ""
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Function StrStripLastNullsF(ByVal S As String) As String
        ' Same cut as StrStripLastNulls but returning a new string; t starts empty so every branch
        ' defines it, and with no null (I = 0) the input comes back whole.
        Dim t As String
        Dim I As Integer
        t = ""
        I = InStr(1, S, Chr(0))
        If I > 1 Then t = Left$(S, I - 1)
        If I = 1 Then t = ""
        If I = 0 Then t = S
        StrStripLastNullsF = t
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function MakeValidStr(S As String) As String
        ' In VB a Nothing string compares equal to "", so IIf maps Nothing to an empty string and
        ' passes every other value through; the two validators below call this, so their native
        ' checks never receive Nothing.
        Dim Tmp As String
        Tmp = IIf(S = "", "", S)
        MakeValidStr = Tmp
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function StrBetween(S As String, StartStr As String, EndStr As String) As String
        ' The native routine writes into a 5000-character buffer, and inputs of 4800 characters or
        ' more are refused with an empty result, the same value a search that finds nothing
        ' produces.
        Dim Temp As String
        Temp = New String(Chr(0), 5000)
        If Len(S) < 4800 Then
            Call StrBetween_x(S, Temp, StartStr, EndStr)
            StrBetween = StrStripLastNullsF(Temp)
        Else
            StrBetween = ""
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Sub StrDel(ByRef S As String, ByVal Index As Integer, ByVal Count As Integer)
        
        ' Callers give a 1-based Index, converted here to the 0-based one String.Remove expects;
        ' Index 0 or below returns with S untouched, and StrDel(S, 2, 3) on "abcdef" removes "bcd"
        ' and yields "aef".
        Index = Index - 1
        If Index < 0 Then
            Exit Sub
        End If
        
        ' Done in .NET without the native routine, so there is no buffer limit, but String.Remove
        ' throws ArgumentOutOfRangeException when Index plus Count runs past the end.
        S = S.Remove(Index, Count)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub StrDelSpc(ByRef S As String)
        ' The 65000-character allocation is replaced by S plus one null, which is all the room the
        ' native routine gets, so this works only while its edit never lengthens the text.
        Dim Temp As String
        Temp = New String(Chr(0), 65000)
        ' Strings of 64500 characters or more are returned unchanged without any native call.
        If Len(S) < 64500 Then
            Temp = S & Chr(0)
            Call StrDelSpc_x(Temp)
            ' The edited text ends at its first null; everything after it is leftover buffer and
            ' is cut off.
            S = Temp
            Call StrStripLastNulls(S)
        End If
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub StrDelStr(ByVal SubStr As String, ByRef S As String)
        ' Same buffer scheme as StrDelSpc: S plus one null is edited in place, inputs of 64500
        ' characters or more are skipped, and the result must not be longer than S.
        Dim Temp As String
        Temp = New String(Chr(0), 65000)
        If Len(S) < 64500 Then
            Temp = S & Chr(0)
            Call StrDelStr_x(SubStr, Temp)
            S = Temp
            Call StrStripLastNulls(S)
        End If
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub StrIns(ByVal SubStr As String, ByRef S As String, ByVal Index As Integer)
        
        ' Index is 1-based like StrDel: on "ab", Index 1 gives "Xab" and Index 3 gives "abX" for
        ' SubStr "X"; Index 0 or below does nothing, and an Index more than one past the end makes
        ' String.Insert throw.
        Index = Index - 1
        If Index >= 0 Then
            S = S.Insert(Index, SubStr)
        End If
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub StrInsC(ByVal SubChar As String, ByRef S As String, ByVal Index As Integer, ByVal Count As Integer)
        ' StringBuilder.Length pads with null characters when it grows, so setting it to 90000
        ' yields a writable buffer that already holds S and its terminator.
        Dim Temp As String
        Dim StrB As System.Text.StringBuilder
        StrB = New System.Text.StringBuilder(S & Chr(0))
        StrB.Length = 90000
        ' The native call happens only for Index of 1 or more and S under 60000 characters, which
        ' leaves roughly 30000 characters of growth room; Index is passed 0-based.
        If Index > 0 And Len(S) < 60000 Then
            Temp = StrB.ToString
            Call StrInsC_x(SubChar, Temp, Index - 1, Count)
            S = Temp
            Call StrStripLastNulls(S)
        End If
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub StrRep(ByVal OldStr As String, ByVal NewStr As String, ByRef S As String)
        ' Uses String.Replace instead of the native routine, so there is no length limit; it
        ' throws for an empty or Nothing OldStr, and a Nothing NewStr removes every match.
        S = S.Replace(OldStr, NewStr)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Function StrStartsWith(ByVal SubStr As String, ByVal S As String) As Boolean
        ' Empty SubStr or S gives False here, unlike String.StartsWith, which counts an empty
        ' prefix as a match; the test itself uses String.StartsWith with its default
        ' culture-sensitive comparison.
        StrStartsWith = False
        If Len(SubStr) = 0 Or Len(S) = 0 Then
            Exit Function
        End If
        If S.StartsWith(SubStr) = True Then
            StrStartsWith = True
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function StrEndsWith(ByVal SubStr As String, ByVal S As String) As Boolean
        ' Same rules as StrStartsWith applied to the end: either argument empty gives False,
        ' otherwise String.EndsWith decides.
        StrEndsWith = False
        If Len(SubStr) = 0 Or Len(S) = 0 Then
            Exit Function
        End If
        If S.EndsWith(SubStr) = True Then
            StrEndsWith = True
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function StrRnd(ByVal NumChars As Integer, ByVal LowAscii As Integer, ByVal HighAscii As Integer) As String
        ' The native routine fills a 4500-character buffer; requests of 4000 characters or more
        ' return "" without a call.
        Dim Temp As String
        Temp = New String(Chr(0), 4500)
        If NumChars < 4000 Then
            Call StrRnd_x(Temp, NumChars, LowAscii, HighAscii)
            StrRnd = StrStripLastNullsF(Temp)
        Else
            StrRnd = ""
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Sub PickFirstAndLastName(ByVal sName As String, ByRef sFirstName As String, ByRef sLastName As String)
        ' Each name part gets its own 350-character buffer, and each is cut at its first null
        ' after the single native call.
        Dim sFName As String
        Dim sLName As String
        sFName = New String(Chr(0), 350)
        sLName = New String(Chr(0), 350)
        Call PickFirstAndLastName_x(sName, sFName, sLName)
        sFirstName = StrStripLastNullsF(sFName)
        sLastName = StrStripLastNullsF(sLName)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub PickFirstAndLastAndMiddleName(ByVal sName As String, ByRef sFirstName As String, ByRef sMidName As String, ByRef sLastName As String)
        ' Same scheme as PickFirstAndLastName with a third 350-character buffer, passed between
        ' the first-name and last-name buffers in the native argument order.
        Dim sFName As String
        Dim sLName As String
        Dim sMName As String
        sFName = New String(Chr(0), 350)
        sLName = New String(Chr(0), 350)
        sMName = New String(Chr(0), 350)
        Call PickFirstAndLastAndMiddleName_x(sName, sFName, sMName, sLName)
        sFirstName = StrStripLastNullsF(sFName)
        sMidName = StrStripLastNullsF(sMName)
        sLastName = StrStripLastNullsF(sLName)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Function StringBuilder_ToString() As String
        ' The buffer is sized from StringBuilder_Length and that size is passed as MaxLen, so the
        ' whole native text is read in one call; a False return yields "".
        Dim I As Integer
        Dim S As String
        I = StringBuilder_Length
        S = New String(Chr(0), I)
        If Not StringBuilder_ToString_x(S, I) Then
            StringBuilder_ToString = ""
            Exit Function
        End If
        StringBuilder_ToString = S
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetFieldValueFromText(ByVal sText As String, ByVal sFieldName As String, ByVal sSep As String) As String
        ' The field value is limited to the 1024-character buffer and cut at its first null.
        Dim Temp As String
        Temp = New String(Chr(0), 1024)
        Call GetFieldValueFromText_x(sText, sFieldName, sSep, Temp)
        GetFieldValueFromText = StrStripLastNullsF(Temp)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Sub AppendBackslash(ByRef FName As String)
        ' The 300-character allocation is replaced, so only FName plus two nulls reaches the
        ' native routine; the extra null leaves room for one added character plus the terminator.
        Dim S As String
        S = New String(Chr(0), 300)
        S = FName & Chr(0) & Chr(0)
        Call AppendBackslash_x(S)
        FName = S
        Call StrStripLastNulls(FName)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub InsertBackslash(ByRef FName As String)
        ' Same two-null scheme as AppendBackslash: the edited path can be at most one character
        ' longer than FName.
        Dim S As String
        S = New String(Chr(0), 300)
        S = FName & Chr(0) & Chr(0)
        Call InsertBackslash_x(S)
        FName = S
        Call StrStripLastNulls(FName)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub RemoveDupBackslashes(ByRef FName As String)
        ' Only one null follows FName, so the native edit must not lengthen the path; the
        ' 300-character allocation is replaced before the call.
        Dim S As String
        S = New String(Chr(0), 300)
        S = FName & Chr(0)
        Call RemoveDupBackslashes_x(S)
        FName = S
        Call StrStripLastNulls(FName)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub RemoveDupBackslashesEx(ByRef FName As String)
        ' Same one-null scheme as RemoveDupBackslashes, so the result can only keep or lose
        ' characters.
        Dim S As String
        S = New String(Chr(0), 300)
        S = FName & Chr(0)
        Call RemoveDupBackslashesEx_x(S)
        FName = S
        Call StrStripLastNulls(FName)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub RemoveLastBackslash(ByRef FName As String)
        ' Same one-null scheme: the path passed in is also the output, and it can only keep or
        ' lose characters.
        Dim S As String
        S = New String(Chr(0), 300)
        S = FName & Chr(0)
        Call RemoveLastBackslash_x(S)
        FName = S
        Call StrStripLastNulls(FName)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub InsertDriveName(ByRef Path As String, ByVal Drv As String)
        ' Both S and M are String here. S is Path plus four nulls, room for three added characters
        ' plus the terminator, which matches Mid$ clipping Drv to its first three characters; a
        ' shorter Drv is passed whole.
        Dim S, M As String
        S = New String(Chr(0), 350)
        S = Path & Chr(0) & Chr(0) & Chr(0) & Chr(0)
        M = Mid$(Drv, 1, 3)
        Call InsertDriveName_x(S, M)
        Path = S
        Call StrStripLastNulls(Path)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub ChangeFilenameExt(ByRef FName As String, ByVal Ext As String)
        Dim S As String
        ' StringBuilder.Length both pads with nulls and truncates, so the buffer is exactly 350
        ' characters, leaving room for an extension longer than the current one.
        S = (New System.Text.StringBuilder(FName & Chr(0)) With {.Length = 350}).ToString
        Call ChangeFilenameExt_x(S, Ext)
        FName = S
        Call StrStripLastNulls(FName)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Function ConvertToLocaleNumberFormat(ByVal S As String) As String
        Dim Temp As String
        ' S is followed by the 300-character null allocation, room for the separators and
        ' decimals the locale format adds to the input text.
        Temp = New String(Chr(0), 300)
        Temp = S & Temp
        Call ConvertToLocaleNumberFormat_x(Temp)
        ConvertToLocaleNumberFormat = StrStripLastNullsF(Temp)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function CreateAbsolutePathFromRelativePath(ByVal sFromDir As String, ByVal sRelativePath As String) As String
        Dim sAbsolutePath As String
        ' A 512-character buffer receives the absolute path; a False return gives "", so callers
        ' detect failure by the empty string.
        sAbsolutePath = New String(Chr(0), 512)
        If Not CreateAbsolutePathFromRelativePath_x(sFromDir, sRelativePath, sAbsolutePath) Then
            CreateAbsolutePathFromRelativePath = ""
            Exit Function
        End If
        CreateAbsolutePathFromRelativePath = StrStripLastNullsF(sAbsolutePath)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function CreateRelativePathFromAbsolutePath(ByVal sFromDir As String, ByVal sPath As String) As String
        Dim sRelativePath As String
        ' PathRelativePathTo needs an output buffer of at least MAX_PATH (260) characters, which
        ' 512 covers; 16 is FILE_ATTRIBUTE_DIRECTORY for sFromDir and 128 is FILE_ATTRIBUTE_NORMAL
        ' for sPath, so the first is treated as a folder and the second as a file.
        sRelativePath = New String(Chr(0), 512)
        ' A zero return, for example when the two paths share no common root, becomes an empty
        ' string.
        If 0 = PathRelativePathTo(sRelativePath, sFromDir, 16, sPath, 128) Then
            CreateRelativePathFromAbsolutePath = ""
            Exit Function
        End If
        CreateRelativePathFromAbsolutePath = StrStripLastNullsF(sRelativePath)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function CreateCompactPath(ByVal FName As String, ByVal Limit As Integer) As String
        ' Only FName plus one null reaches the native routine, so the compacted path must not be
        ' longer than FName; Limit is passed through unchanged.
        Dim S As String
        S = New String(Chr(0), 300)
        S = FName & Chr(0)
        Call CreateCompactPath_x(S, Limit)
        CreateCompactPath = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function CreatePath(ByVal Directory As String, ByVal FName As String) As String
        ' Directory and FName are inputs only; the joined path is written into a separate
        ' 300-character buffer and cut at its first null.
        Dim S As String
        S = New String(Chr(0), 300)
        Call CreatePath_x(Directory, FName, S)
        CreatePath = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function CreateSystemPath(ByVal FName As String) As String
        ' Same separate 300-character output buffer as CreatePath, with FName as the only input.
        Dim S As String
        S = New String(Chr(0), 300)
        Call CreateSystemPath_x(FName, S)
        CreateSystemPath = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function DelTree(ByVal Directory As String, Optional ByVal ContainStr As String = "", Optional ByVal Mode As Integer = 3) As Boolean
        ' Forwards to the native routine, filling in an empty ContainStr and Mode 3 when the
        ' caller gives neither.
        DelTree = DelTree_x(Directory, ContainStr, Mode)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function ExtractDirectory(ByVal Path As String) As String
        ' The four Extract functions share one scheme: Path is input only, and the extracted part
        ' is written into a fresh 300-character buffer and cut at its first null.
        Dim S As String
        S = New String(Chr(0), 300)
        Call ExtractDirectory_x(Path, S)
        ExtractDirectory = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function ExtractFilename(ByVal Path As String) As String
        ' Same scheme as ExtractDirectory; an empty result is what an unfilled buffer gives.
        Dim S As String
        S = New String(Chr(0), 300)
        Call ExtractFilename_x(Path, S)
        ExtractFilename = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function ExtractFilenameExt(ByVal Path As String) As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call ExtractFilenameExt_x(Path, S)
        ExtractFilenameExt = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function ExtractNamePart(ByVal Path As String) As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call ExtractNamePart_x(Path, S)
        ExtractNamePart = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetAssociatedApp(ByVal Ext As String, ByRef CmdLine As String) As Boolean
        ' CmdLine is always overwritten, even when the native call returns False, with the
        ' buffer's text up to its first null, which is "" if nothing was written.
        Dim Temp As String
        Temp = New String(Chr(0), 300)
        GetAssociatedApp = GetAssociatedApp_x(Ext, Temp)
        CmdLine = Temp
        Call StrStripLastNulls(CmdLine)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetFilenameExtDescription(ByVal Ext As String, ByRef Desc As String) As Boolean
        ' Desc is overwritten whatever the result, the same way as CmdLine in GetAssociatedApp, so
        ' test the Boolean rather than the text.
        Dim Temp As String
        Temp = New String(Chr(0), 300)
        GetFilenameExtDescription = GetFilenameExtDescription_x(Ext, Temp)
        Desc = Temp
        Call StrStripLastNulls(Desc)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetFileVersionData(ByVal FName As String, ByRef FileVerData As TFileVersionData) As Boolean
        ' One 300-character buffer per version field, passed in the order the native routine's
        ' parameters list them.
        Dim CompanyName As String
        Dim ProductName As String
        Dim ProductVersion As String
        Dim FileDescription As String
        Dim FileVersion As String
        Dim InternalName As String
        Dim Copyright As String
        Dim Comments As String
        
        CompanyName = New String(Chr(0), 300)
        ProductName = New String(Chr(0), 300)
        ProductVersion = New String(Chr(0), 300)
        FileDescription = New String(Chr(0), 300)
        FileVersion = New String(Chr(0), 300)
        InternalName = New String(Chr(0), 300)
        Copyright = New String(Chr(0), 300)
        Comments = New String(Chr(0), 300)
        
        ' The Boolean result is returned, but the fields below are copied regardless, so on
        ' failure FileVerData gets whatever each buffer holds up to its first null, "" for any
        ' buffer left unwritten.
        GetFileVersionData = GetFileVersionData_x _
                (FName, _
                CompanyName, _
                ProductName, _
                ProductVersion, _
                FileDescription, _
                FileVersion, _
                InternalName, _
                Copyright, _
                Comments)
        
        FileVerData.CompanyName = StrStripLastNullsF(CompanyName)
        FileVerData.ProductName = StrStripLastNullsF(ProductName)
        FileVerData.ProductVersion = StrStripLastNullsF(ProductVersion)
        FileVerData.FileDescription = StrStripLastNullsF(FileDescription)
        FileVerData.FileVersion = StrStripLastNullsF(FileVersion)
        FileVerData.InternalName = StrStripLastNullsF(InternalName)
        FileVerData.Copyright = StrStripLastNullsF(Copyright)
        FileVerData.Comments = StrStripLastNullsF(Comments)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function ReadFileDataBytes(ByVal FName As String, ByVal StartOffset As Integer, ByVal BytesToRead As Integer, ByRef Buffer As String) As Boolean
        ' The buffer is sized from BytesToRead, plus a terminator, so one call can deliver all it
        ' reads; the data are raw bytes, so the first BytesToRead characters are kept nulls
        ' included, and Buffer is left unchanged when the call fails.
        Dim Temp As String
        Temp = New String(Chr(0), BytesToRead + 1)
        If ReadFileDataBytes_x(FName, StartOffset, BytesToRead, Temp) Then
            Buffer = Left$(Temp, BytesToRead)
            ReadFileDataBytes = True
        Else
            ReadFileDataBytes = False
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function DiskFree(ByVal Drv As String) As Long
        ' Forwards the 64-bit byte count unchanged; DiskSize below does the same for capacity.
        DiskFree = DiskFree_x(Drv)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function DiskSize(ByVal Drv As String) As Long
        DiskSize = DiskSize_x(Drv)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetWinVersionAsStr() As String
        ' The version text must fit a 128-character buffer and is cut at its first null;
        ' GetOfficeVersionAsStr uses the same size.
        Dim Temp As String
        Temp = New String(Chr(0), 128)
        Call GetWinVersionAsStr_x(Temp)
        GetWinVersionAsStr = StrStripLastNullsF(Temp)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetOfficeVersionAsStr() As String
        Dim Temp As String
        Temp = New String(Chr(0), 128)
        Call GetOfficeVersionAsStr_x(Temp)
        GetOfficeVersionAsStr = StrStripLastNullsF(Temp)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Sub GetCentralProcessorType(ByRef Processor As String, ByRef VendorId As String)
        ' Two 256-character buffers; both ByRef outputs are overwritten and cut at their first
        ' null after the one native call.
        Dim sProc As String
        Dim sVendor As String
        sProc = New String(Chr(0), 256)
        sVendor = New String(Chr(0), 256)
        Call GetCentralProcessorType_x(sProc, sVendor)
        Processor = sProc
        VendorId = sVendor
        Call StrStripLastNulls(Processor)
        Call StrStripLastNulls(VendorId)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Sub GetWindowsRegisteredOwner(ByRef Name As String, ByRef Company As String)
        ' Same two-buffer pattern as GetCentralProcessorType, each output 256 characters at most.
        Dim sName As String
        Dim sCompany As String
        sName = New String(Chr(0), 256)
        sCompany = New String(Chr(0), 256)
        Call GetWindowsRegisteredOwner_x(sName, sCompany)
        Name = sName
        Company = sCompany
        Call StrStripLastNulls(Name)
        Call StrStripLastNulls(Company)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Function GetWindowsDir() As String
        ' 260 characters is the Win32 MAX_PATH length, the buffer size all the folder getters
        ' below use.
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetWindowsDir_x(S)
        GetWindowsDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetSystemDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetSystemDir_x(S)
        GetSystemDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetProgramFilesDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetProgramFilesDir_x(S)
        GetProgramFilesDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetCommonFilesDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetCommonFilesDir_x(S)
        GetCommonFilesDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetMyDocumentsDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetMyDocumentsDir_x(S)
        GetMyDocumentsDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetMyPicturesDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetMyPicturesDir_x(S)
        GetMyPicturesDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetDesktopDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetDesktopDir_x(S)
        GetDesktopDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetSysAppDataDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetSysAppDataDirectory_x(S)
        GetSysAppDataDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetSysLocalAppDataDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetSysLocalAppDataDirectory_x(S)
        GetSysLocalAppDataDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetSysTemplatesDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetSysTemplatesDirectory_x(S)
        GetSysTemplatesDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetFontDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetFontDir_x(S)
        GetFontDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetFontInformation(ByVal Index As Integer, ByRef sFontName As String, ByRef sFontFileName As String) As Boolean
        ' 302-character buffers for the font name and file name; both ByRef strings are filled
        ' even when the result is False, so test the Boolean rather than the text.
        Dim sName As String
        Dim sFileName As String
        sName = New String(Chr(0), 302)
        sFileName = New String(Chr(0), 302)
        GetFontInformation = GetFontInformation_x(Index, sName, sFileName)
        sFontName = StrStripLastNullsF(sName)
        sFontFileName = StrStripLastNullsF(sFileName)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetFontFamilyInformation(ByVal sFontFamilyName As String, ByVal Index As Integer, ByRef sFontFullName As String) As Boolean
        Dim sFullName As String
        sFullName = New String(Chr(0), 302)
        ' Same rule as GetFontInformation: sFontFullName is replaced even when the Boolean result
        ' is False.
        GetFontFamilyInformation = GetFontFamilyInformation_x(sFontFamilyName, Index, sFullName)
        sFontFullName = StrStripLastNullsF(sFullName)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetTemporaryDir() As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetTemporaryDir_x(S)
        GetTemporaryDir = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetFirstCdRomDrive() As String
        ' The drive text comes back in a MAX_PATH-sized buffer; "" means the native routine wrote
        ' nothing.
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetFirstCdRomDrive_x(S)
        GetFirstCdRomDrive = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetVolumeName(ByVal Drv As String, ByRef VolLabel As String) As Boolean
        ' VolLabel is replaced even when the call fails; GetFileSystem below follows the same
        ' pattern for FS.
        Dim Temp As String
        Temp = New String(Chr(0), 260)
        GetVolumeName = GetVolumeName_x(Drv, Temp)
        VolLabel = Temp
        Call StrStripLastNulls(VolLabel)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetFileSystem(ByVal Drv As String, ByRef FS As String) As Boolean
        Dim Temp As String
        Temp = New String(Chr(0), 260)
        GetFileSystem = GetFileSystem_x(Drv, Temp)
        FS = Temp
        Call StrStripLastNulls(FS)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetSystemStartupTime() As Date
        ' All six locals are Integer; New Date throws ArgumentOutOfRangeException if the native
        ' parts do not form a valid date and time, unlike the transition-date functions, whose
        ' DateSerial rolls over.
        Dim Y, Mo, D, H, M, S As Integer
        Call GetSystemStartupTime_x(Y, Mo, D, H, M, S)
        GetSystemStartupTime = New Date(Y, Mo, D, H, M, S, 0)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetRegKeyStr(ByVal RotKey As Integer, ByVal SubKey As String, ByVal ValName As String, ByRef S As String) As Boolean
        Dim Temp As String
        ' S is cleared before the call, so a failed read leaves "" rather than stale text; a
        ' successful value is limited to the 1024-character buffer.
        Temp = New String(Chr(0), 1024)
        S = ""
        GetRegKeyStr = GetRegKeyStr_x(RotKey, SubKey, ValName, Temp)
        If GetRegKeyStr Then
            S = Temp
            Call StrStripLastNulls(S)
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function JulianDay(ByVal DateVal As Date) As Integer
        ' DatePart splits the Date into year, month and day because the native calendar routines
        ' take three Integers; the time of day is dropped.
        JulianDay = JulianDay_x(DatePart("yyyy", DateVal), DatePart("m", DateVal), DatePart("d", DateVal))
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function JulianToDate(ByVal JDay As Integer) As Date
        Dim Y, M, D As Integer
        ' AndAlso skips the native call for a day number of zero or below; that case and a failed
        ' conversion both return Date.FromOADate(0), the OLE Automation base date, which serves
        ' here as the no-date value.
        If JDay > 0 AndAlso JulianToDate_x(JDay, Y, M, D) Then
            ' DateSerial builds the date from the three native parts at midnight.
            JulianToDate = DateSerial(Y, M, D)
        Else
            JulianToDate = Date.FromOADate(0)
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function HolidayCode(ByVal DateVal As Date) As Integer
        ' Same year-month-day split as JulianDay; the code returned here is what HolidayStr turns
        ' into text.
        HolidayCode = HolidayCode_x(DatePart("yyyy", DateVal), DatePart("m", DateVal), DatePart("d", DateVal))
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function HolidayStr(ByVal Code As Integer) As String
        ' Turns a code from HolidayCode into its text through a 260-character buffer.
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetHolidayStr_x(Code, S)
        HolidayStr = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function SpecialDayCode(ByVal DateVal As Date) As Integer
        ' Same split as HolidayCode; the result feeds SpecialDayStr.
        SpecialDayCode = SpecialDayCode_x(DatePart("yyyy", DateVal), DatePart("m", DateVal), DatePart("d", DateVal))
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function SpecialDayStr(ByVal Code As Integer) As String
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetSpecialDayStr_x(Code, S)
        SpecialDayStr = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function DateTomorrow() As Date
        ' Uses Now rather than Today, so the result keeps the current time of day; DateYesterday
        ' does the same one day back.
        Dim D As Date
        D = Now
        D = D.AddDays(1)
        DateTomorrow = D
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function DateYesterday() As Date
        Dim D As Date
        D = Now
        D = D.AddDays(-1)
        DateYesterday = D
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function DateNextTime(ByVal DayNr As Integer) As Date
        ' The search starts at tomorrow, so the result is 1 to 7 days ahead and never today: with
        ' days numbered 1 to 7 as DateFormatStr maps them, if tomorrow is 4 and DayNr is 3, the
        ' loop tests 4, 5, 6, 7, 1, 2, 3 and returns tomorrow plus six days.
        Dim D As Date
        Dim I As Integer
        D = DateTomorrow()
        ' If none of the seven days matches DayNr, the loop ends without assigning and the
        ' function returns the default Date value.
        For I = 1 To 7
            If DayOfWeek(D) = DayNr Then
                DateNextTime = D
                Exit For
            End If
            D = D.AddDays(1)
        Next
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function DateFormatStr(ByVal S As String, Optional ByVal FormatStr As String = "yyyy-MM-dd") As String
        Dim Temp As String
        ' Any error, including CDate failing on unrecognised text, jumps to the handler, which
        ' returns "Fel!" instead of raising.
        On Error GoTo DateFormatStr_Err
        ' Only the first two characters of the trimmed, upper-cased input choose the keyword, so
        ' any longer word that starts with a listed prefix matches too.
        Temp = Mid(Trim(UCase(S)), 1, 2)
        Select Case Temp
            ' "ID", "IM" and "IG" select now, tomorrow and yesterday; each keeps the current time,
            ' which shows only if FormatStr contains time fields.
            Case "ID"
                Return Format(Now, FormatStr)
            Case "IM"
                Return Format(DateTomorrow(), FormatStr)
            Case "IG"
                Return Format(DateYesterday(), FormatStr)
            ' The day prefixes map to DateNextTime numbers 1 through 7, always the next such day
            ' strictly after today.
            Case "MÅ", "NM"
                Return Format(DateNextTime(1), FormatStr)
            Case "TI"
                Return Format(DateNextTime(2), FormatStr)
            Case "ON", "NO"
                Return Format(DateNextTime(3), FormatStr)
            Case "TO"
                Return Format(DateNextTime(4), FormatStr)
            Case "FR", "NF"
                Return Format(DateNextTime(5), FormatStr)
            Case "LÖ", "NL"
                Return Format(DateNextTime(6), FormatStr)
            Case "SÖ", "NS"
                Return Format(DateNextTime(7), FormatStr)
            Case Else
                ' Three-character prefixes are tried only after the two-character ones missed, so
                ' "NTI" and "NTO" reach DateNextTime(2) and DateNextTime(4), while text starting
                ' "TI" or "TO" has already matched above.
                Temp = Mid(Trim(UCase(S)), 1, 3)
                Select Case Temp
                    Case "NTI"
                        Return Format(DateNextTime(2), FormatStr)
                    Case "NTO"
                        Return Format(DateNextTime(4), FormatStr)
                    Case Else
                        ' Anything else is parsed by CDate under the current culture and formatted
                        ' with FormatStr, by default as four-digit year, two-digit month and
                        ' two-digit day.
                        Return Format(CDate(S), FormatStr)
                End Select
        End Select
' Reached only through On Error, because every branch above returns before this label.
DateFormatStr_Err:
        Return "Fel!"
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function DayOfWeek(ByVal DateVal As Date) As Integer
        ' Native weekday number for the Date's year, month and day; the time of day is ignored.
        DayOfWeek = DayOfWeek_x(DatePart("yyyy", DateVal), DatePart("m", DateVal), DatePart("d", DateVal))
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function DayOfWeekStr(ByVal DateVal As Date) As String
        ' The weekday name is written into a 260-character buffer and cut at its first null.
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetDayOfWeekStr_x(DatePart("yyyy", DateVal), DatePart("m", DateVal), DatePart("d", DateVal), S)
        DayOfWeekStr = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function MonthStr(ByVal DateVal As Date) As String
        ' Only the month number is passed, so the year and day do not affect the name.
        Dim S As String
        S = New String(Chr(0), 260)
        Call GetMonthStr_x(DatePart("m", DateVal), S)
        MonthStr = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function WeekNr(ByVal DateVal As Date) As Integer
        ' The week number is computed natively from the year, month and day split out of the Date.
        WeekNr = WeekNr_x(DatePart("yyyy", DateVal), DatePart("m", DateVal), DatePart("d", DateVal))
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function YWDToDate(ByVal Y As Integer, ByVal WNr As Integer, ByVal WDay As Integer) As Date
        ' Chains YWDToJulian and JulianToDate, so a triple that yields a Julian number of zero or
        ' less comes back as the OLE Automation base date.
        YWDToDate = JulianToDate(YWDToJulian(Y, WNr, WDay))
    End Function
    
    ' __________________________________________________________________________________________________
    Public Sub YWDFromDate(ByVal DateVal As Object, ByRef Y As Integer, ByRef WNr As Integer, ByRef WDay As Integer)
        ' The Date is turned into a Julian day number by JulianDay first, because the native
        ' week-date routine works only from Julian numbers.
        Dim Ret As Integer
        Ret = YWDFromJulian(JulianDay(DateVal), Y, WNr, WDay)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Function TimeFormatStr(ByVal S As String, ByVal Separator As String, Optional ByVal bUseSeconds As Boolean = False) As String
        ' The 300-character allocation is replaced by the trimmed text plus six nulls, so the
        ' native formatter can lengthen the time by at most five characters and still end with a
        ' terminator.
        Dim Temp As String = New String(Chr(0), 300)
        Dim dTime As Date
        On Error GoTo TimeFormatStr_Err
        Temp = Trim(S)
        Temp &= Chr(0) & Chr(0) & Chr(0) & Chr(0) & Chr(0) & Chr(0)
        ' CInt(True) is -1 in VB, so bUseSeconds reaches the native routine as -1 or 0.
        Call TimeFormatStr_x(Temp, Separator, CInt(bUseSeconds))
        TimeFormatStr = Temp
        Call StrStripLastNulls(TimeFormatStr)
        ' The CDate call only checks that the formatted text is a valid time; if it is not, the
        ' error handler replaces the result with "Fel!".
        dTime = CDate(TimeFormatStr)
        Exit Function
TimeFormatStr_Err:
        TimeFormatStr = "Fel!"
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetStandardTransitionDate() As Date
        ' Five ByRef Integers receive year, month, day, hour and minute from the native routine.
        Dim Y, Mo, D, H, Mi As Integer
        Call GetStandardTransitionDate_x(Y, Mo, D, H, Mi)
        ' DateSerial and TimeSerial roll out-of-range parts over, so month 13 becomes January of
        ' the next year, and the joined text is parsed back by CDate, so the result depends on the
        ' current culture reading its own date and time format.
        GetStandardTransitionDate = CDate(DateSerial(Y, Mo, D) & " " & TimeSerial(H, Mi, 0))
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetDaylightTransitionDate() As Date
        Dim Y, Mo, D, H, Mi As Integer
        Call GetDaylightTransitionDate_x(Y, Mo, D, H, Mi)
        ' Same construction and culture dependence as GetStandardTransitionDate, for the other
        ' transition.
        GetDaylightTransitionDate = CDate(DateSerial(Y, Mo, D) & " " & TimeSerial(H, Mi, 0))
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function HiResTimer_GetFrequency() As Long
        ' Forwards the native 64-bit timer frequency unchanged.
        HiResTimer_GetFrequency = HiResTimer_GetFrequency_x()
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleCountryID() As String
        ' Each locale getter gets its own 300-character buffer, cut at the first null after the
        ' single native call.
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleCountryID_x(S)
        GetLocaleCountryID = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleCountryStr() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleCountryStr_x(S)
        GetLocaleCountryStr = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleCurrency() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleCurrency_x(S)
        GetLocaleCurrency = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleDateFormat() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleDateFormat_x(S)
        GetLocaleDateFormat = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleDateSep() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleDateSep_x(S)
        GetLocaleDateSep = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleDecimalDelimiter() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleDecimalDelimiter_x(S)
        GetLocaleDecimalDelimiter = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleLanguageID() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleLanguageID_x(S)
        GetLocaleLanguageID = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleLanguageStr() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleLanguageStr_x(S)
        GetLocaleLanguageStr = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleThousandDelimiter() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleThousandDelimiter_x(S)
        GetLocaleThousandDelimiter = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleTimeFormat() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleTimeFormat_x(S)
        GetLocaleTimeFormat = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleTimeSep() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleTimeSep_x(S)
        GetLocaleTimeSep = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetLocaleTimeZoneStr() As String
        Dim S As String
        S = New String(Chr(0), 300)
        Call GetLocaleTimeZoneStr_x(S)
        GetLocaleTimeZoneStr = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function PswLoadPassword(ByVal FName As String, ByRef Psw As String, ByVal Key1 As Integer, ByVal Key2 As Integer) As Boolean
        ' An empty FName returns False without calling the native loader and leaves Psw as it was;
        ' otherwise Psw is overwritten with the buffer's text up to its first null, even when the
        ' call fails.
        Dim Temp As String
        Temp = New String(Chr(0), 300)
        If FName <> "" Then
            PswLoadPassword = PswLoadPassword_x(FName, Temp, Key1, Key2)
            Psw = Temp
            Call StrStripLastNulls(Psw)
        Else
            PswLoadPassword = False
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function UnPackLongToCnr(ByVal Cnr As Integer) As String
        ' Turns the packed Integer back into text through a 300-character buffer.
        Dim S As String
        S = New String(Chr(0), 300)
        Call UnPackLongToCnr_x(Cnr, S)
        UnPackLongToCnr = StrStripLastNullsF(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function AdjustCompanyName(ByRef S As String) As Boolean
        ' An empty S returns False with no call and S unchanged; otherwise only S plus one null
        ' reaches the native routine, so the adjusted name must not be longer than the original.
        Dim Temp As String
        Temp = New String(Chr(0), 500)
        If S <> "" Then
            Temp = S & Chr(0)
            AdjustCompanyName = AdjustCompanyName_x(Temp)
            S = Temp
            Call StrStripLastNulls(S)
        Else
            AdjustCompanyName = False
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Sub XPNrFormatPnr(ByRef PostNr As String, ByVal IncludeSpace As Boolean)
        ' An empty PostNr is left as it was; otherwise the text plus the 300 nulls, room for the
        ' space IncludeSpace inserts, is reformatted in place and cut at its first null.
        Dim Temp As String
        Temp = New String(Chr(0), 300)
        If PostNr <> "" Then
            Temp = PostNr & Temp
            Call XPNrFormatPnr_x(Temp, IncludeSpace)
            PostNr = Temp
            Call StrStripLastNulls(PostNr)
        End If
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Function XPNrGetPlace(ByVal PostNr As String, ByRef Place As String) As Integer
        ' An empty PostNr returns 6 without a native call and leaves Place unchanged; otherwise
        ' the native status is returned and Place is overwritten from the 300-character buffer.
        Dim Temp As String
        Temp = New String(Chr(0), 300)
        If PostNr <> "" Then
            XPNrGetPlace = XPNrGetPlace_x(PostNr, Temp)
            Place = Temp
            Call StrStripLastNulls(Place)
        Else
            XPNrGetPlace = 6
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetMP3TagData(ByVal FName As String, ByRef MP3Data As TMP3Data) As Boolean
        ' Reads the fixed-layout tag with VB file functions rather than the native library.
        Dim F As Integer
        Dim Temp As String
        Dim Genre As Byte
        GetMP3TagData = False
        ' A missing file raises error 2 with source "XAPI2000" rather than returning False.
        If Not FileExists(FName) Then
            Err.Raise(2, "XAPI2000", "File Not Found!")
            Exit Function
        End If
        ' A file shorter than the 128-byte tag block holds no tag and returns False unopened.
        If FileLen(FName) < 128 Then Exit Function
        ' FreeFile picks an unused file number, which is opened for binary, read-only access.
        F = FreeFile
        FileOpen(F, FName, OpenMode.Binary, OpenAccess.Read)
        ' Seek positions are 1-based, so FileLen - 127 is the first of the final 128 bytes, where
        ' the three-character "TAG" marker sits.
        Seek(F, FileLen(FName) - 127)
        Temp = InputString(F, 3)
        ' Without the marker the file is closed and the result is False, leaving MP3Data
        ' untouched.
        If Temp <> "TAG" Then
            FileClose(F)
            Exit Function
        End If
        ' Fields are read in tag order with fixed widths of 30, 30, 30, 4 and 30 characters, each
        ' InputString advancing the file position, so Genre is the tag's last byte.
        Temp = InputString(F, 30)
        MP3Data.Songname = Temp
        Temp = Trim(InputString(F, 30))
        MP3Data.Artist = Temp
        Temp = Trim(InputString(F, 30))
        MP3Data.Album = Temp
        Temp = Trim(InputString(F, 4))
        MP3Data.Year = Temp
        Temp = Trim(InputString(F, 30))
        MP3Data.Comment = Temp
        ' Genre takes the value of the next single byte, read as a byte so a space (32) or a null
        ' counts as any other.
        FileGet(F, Genre)
        MP3Data.Genre = Genre
        FileClose(F)
        ' True only after every field was read and the file closed.
        GetMP3TagData = True
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function GetNearestPrimeNumber(ByVal X As Integer) As Integer
        ' Searches upward from X itself, so X is returned when it is prime: X = 24 tests 24
        ' through 28 and returns 29.
        Dim I As Integer
        Dim T As Integer
        T = 0
        ' The scan stops at PRIM_MAX_PRIME_NR - 1; if nothing is found, including when X is
        ' already at or above that bound, T stays 0.
        For I = X To PRIM_MAX_PRIME_NR - 1
            If IsPrimeNumber(I) Then
                T = I
                Exit For
            End If
        Next
        GetNearestPrimeNumber = T
    End Function
    
    ' __________________________________________________________________________________________________
    Public Sub ConvertLongToString(ByVal X As Integer, ByRef S As String, ByVal Radix As Integer)
        ' S is overwritten with the converted digits from a 300-character buffer, cut at the first
        ' null.
        Dim Temp As String
        Temp = New String(Chr(0), 300)
        Call ConvertLongToString_x(X, Temp, Radix)
        S = Temp
        Call StrStripLastNulls(S)
    End Sub
    
    ' __________________________________________________________________________________________________
    Public Function ConvertRGBValueToHexString(ByVal RGBColor As Integer) As String
        ' The hex text is written into a 300-character buffer and cut at its first null.
        Dim Temp As String
        Temp = New String(Chr(0), 300)
        Call ConvertRGBValueToHexString_x(RGBColor, Temp)
        ConvertRGBValueToHexString = StrStripLastNullsF(Temp)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function ConvertHexStringToRGBValue(ByVal RGBString As String) As Integer
        ' A failed parse returns 0, the same value as RGB_BLACK, so a caller cannot tell bad input
        ' from black.
        Dim lVal As Integer
        If ConvertHexStringToRGBValue_x(RGBString, lVal) Then
            ConvertHexStringToRGBValue = lVal
        Else
            ConvertHexStringToRGBValue = 0
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function OpenDocumentFile(ByVal FName As String) As Boolean
        ' An empty FName returns False without touching XAPI_OpenDocumentError.
        Dim Dir As String
        Dim ToolbarText As String
        If (Len(FName) > 0) Then
            Dir = ""
            ToolbarText = ""
            ' The "open" verb with no owner window, empty parameters and working directory, and
            ' show command 1 (SW_SHOWNORMAL); the registered handler decides what opens the file,
            ' URL or mailto link.
            XAPI_OpenDocumentError = ShellExecute(0, "open", FName, ToolbarText, Dir, 1)
            ' Values above 32 mean success and are normalised to 0, so XAPI_OpenDocumentError
            ' holds either 0 or the ShellExecute error code, and the result is simply whether it
            ' is 0.
            If (XAPI_OpenDocumentError > 32) Then XAPI_OpenDocumentError = 0
            OpenDocumentFile = IIf(XAPI_OpenDocumentError = 0, True, False)
        Else
            OpenDocumentFile = False
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function OpenInternetURL(ByVal URL As String) As Boolean
        ' The native URL check runs first; an invalid address returns False without calling
        ' OpenDocumentFile, so XAPI_OpenDocumentError keeps its earlier value.
        If URLAddressValid(URL) Then
            OpenInternetURL = OpenDocumentFile(URL)
        Else
            OpenInternetURL = False
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function OpenEmail(ByVal EmailAddress As String, Optional ByVal Subject As String = "", Optional ByVal Body As String = "") As Boolean
        Dim S As String
        ' The address is validated before the link is built; an invalid one returns False without
        ' a shell call.
        If EmailAddressValid(EmailAddress) Then
            S = EmailAddress
            ' The prefix test is case-insensitive, so an address already starting with "MAILTO:"
            ' is used as is, and "mailto:" is prepended otherwise.
            If LCase(Left$(S, Len("mailto:"))) <> "mailto:" Then
                S = "mailto:" & S
            End If
            ' Subject opens the query with "?" and Body joins with "&", or with "?" when there is
            ' no subject: address A, subject S and body B give "mailto:A?subject=S&body=B", and
            ' without a subject "mailto:A?body=B"; both are appended exactly as given.
            If Subject <> "" Then
                S = S & "?subject=" & Subject
            End If
            If Body <> "" Then
                S = S & IIf(Subject = "", "?", "&") & "body=" & Body
            End If
            OpenEmail = OpenDocumentFile(S)
        Else
            OpenEmail = False
        End If
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function URLAddressValid(ByVal URL As String) As Boolean
        ' MakeValidStr turns Nothing into "" before the native check.
        Dim S As String
        S = MakeValidStr(URL)
        URLAddressValid = URLAddressValid_x(S)
    End Function
    
    ' __________________________________________________________________________________________________
    Public Function EmailAddressValid(ByVal EmailAddress As String) As Boolean
        Dim S As String
        ' Same Nothing-to-empty step as URLAddressValid before the native address check.
        S = MakeValidStr(EmailAddress)
        EmailAddressValid = EmailAddressValid_x(S)
    End Function
    
End Module
