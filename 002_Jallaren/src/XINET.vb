''' <summary>
''' Every wrapper below uses the same pattern. It fills a string with null characters, hands it to
''' the matching underscore-suffixed native import, and keeps the text up to the first null.
''' Functions that return a status are reported as an empty string when the status is False.
''' </summary>
Module XINET

    ''' <summary>
    ''' The default FTP port is offered for FTPOpenConnection's ServerPort argument; callers can
    ''' still pass any other port.
    ''' </summary>
    Public Const FTP_STDPORT As Integer = 21

    ''' <summary>
    ''' These are the possible results of IsInternetConnection, which returns a plain Integer rather
    ''' than a Boolean, so a caller can tell "no connection" apart from "could not check".
    ''' </summary>
    Public Const XINET_NOT_CONNECTED As Integer = 0
    Public Const XINET_CONNECTED As Integer = 1
    Public Const XINET_CANTLOAD_WININET As Integer = 2
    Public Const XINET_CANT_DETERMINE As Integer = 3

    ''' <summary>
    ''' Each connection-type value is a distinct bit, so a GetInternetConnectionType result can
    ''' combine several, for example LAN plus proxy gives 2 Or 4 = 6, and each flag should be tested
    ''' with And rather than compared with =.
    ''' </summary>
    Public Const XINET_CONNECTION_CANT_DETERMINE As Integer = &H0
    Public Const XINET_CONNECTION_MODEM As Integer = &H1
    Public Const XINET_CONNECTION_LAN As Integer = &H2
    Public Const XINET_CONNECTION_PROXY As Integer = &H4
    Public Const XINET_CONNECTION_MODEM_BUSY As Integer = &H8

    ''' <summary>
    ''' These access types are meant for the AccessType argument of FTPOpenSyncConnectionX; the
    ''' value 2 is not defined here.
    ''' </summary>
    Public Const XINET_OPEN_TYPE_PRECONFIG As Integer = 0
    Public Const XINET_OPEN_TYPE_DIRECT As Integer = 1
    Public Const XINET_OPEN_TYPE_PROXY As Integer = 3
    Public Const XINET_OPEN_TYPE_PRECONFIG_WITH_NO_AUTOPROXY As Integer = 4

    ''' <summary>
    ''' These are named codes a caller can compare against the value returned by XINETGetLastError.
    ''' </summary>
    Public Const XINET_NOT_ENOUGH_MEMORY As Integer = 8
    Public Const XINET_NO_CONNECTION As Integer = 31
    Public Const XINET_INVALID_PARAMETER As Integer = &H57
    Public Const XINET_TIMEDOUT As Integer = 10060
    Public Const XINET_HOSTNOTFOUND As Integer = 11001

    Public Declare Function CreateInternetShortcut Lib "XINET.DLL" (ByVal FName As String, ByVal URL As String, ByVal IconFile As String) As Boolean

    Public Declare Function DefaultMailClientIsOutlookExpress Lib "XINET.DLL" () As Boolean
    Public Declare Function DefaultMailClientIsOutlook Lib "XINET.DLL" () As Boolean

    Public Declare Function DownloadFileFromURL Lib "XINET.DLL" (ByVal URL As String, ByVal LocalFName As String) As Boolean

    ''' <summary>
    ''' Every FTP import takes the Integer handle returned by FTPOpenConnection or
    ''' FTPOpenSyncConnectionX, so a handle stays valid for the whole sequence of calls until it is
    ''' passed to FTPCloseConnection.
    ''' </summary>
    Public Declare Function FTPCloseConnection Lib "XINET.DLL" (ByVal FtpHandle As Integer) As Boolean
    Public Declare Function FTPCreateDir Lib "XINET.DLL" (ByVal FtpHandle As Integer, ByVal Directory As String) As Boolean
    Public Declare Function FTPDelFile Lib "XINET.DLL" (ByVal FtpHandle As Integer, ByVal FName As String) As Boolean
    Public Declare Function FTPDownLoadFile Lib "XINET.DLL" (ByVal FtpHandle As Integer, ByVal RemoteFile As String, ByVal LocalFile As String) As Boolean
    Public Declare Function FTPFileExists Lib "XINET.DLL" (ByVal FtpHandle As Integer, ByVal FName As String) As Boolean
    ''' <summary>
    ''' Imports with an _x suffix are aliased to the real export name, so that the public function
    ''' of that name further down can supply and trim the output buffer.
    ''' </summary>
    Public Declare Function FTPGetCurDir_x Lib "XINET.DLL" Alias "FTPGetCurDir" (ByVal FtpHandle As Integer, ByVal Directory As String) As Boolean
    Public Declare Function FTPGetExtendedErrorMsg_x Lib "XINET.DLL" Alias "FTPGetExtendedErrorMsg" (ByVal ErrMsg As String) As Boolean
    ''' <summary>
    ''' The remote file's timestamp comes back through the five ByRef integers rather than as a date
    ''' value; they are only meaningful when the call returns True.
    ''' </summary>
    Public Declare Function FTPGetFileDateTime Lib "XINET.DLL" (ByVal FtpHandle As Integer, ByVal FName As String, ByRef Y As Integer, ByRef Mo As Integer, ByRef D As Integer, ByRef H As Integer, ByRef M As Integer) As Boolean
    ''' <summary>
    ''' The size comes back directly as an Integer rather than through a buffer.
    ''' </summary>
    Public Declare Function FTPGetFileSize Lib "XINET.DLL" (ByVal FtpHandle As Integer, ByVal FName As String) As Integer
    Public Declare Function FTPListDir_x Lib "XINET.DLL" Alias "FTPListDir" (ByVal FtpHandle As Integer, ByVal Directory As String, ByVal FileSpec As String, ByVal Buffer As String, ByVal MaxSize As Integer) As Boolean
    Public Declare Function FTPOpenConnection_x Lib "XINET.DLL" Alias "FTPOpenConnection" (ByVal ServerName As String, ByVal ServerPort As Integer, ByVal UserName As String, ByVal Psword As String, ByVal ProxyName As String) As Integer
    ''' <summary>
    ''' Unlike FTPOpenConnection, this variant also takes an agent name and an access type from the
    ''' XINET_OPEN_TYPE_ constants.
    ''' </summary>
    Public Declare Function FTPOpenSyncConnectionX Lib "XINET.DLL" (ByVal Agent As String, ByVal AccessType As Integer, ByVal ProxyName As String, ByVal ServerName As String, ByVal ServerPort As Integer, ByVal UserName As String, ByVal Psword As String) As Integer
    Public Declare Function FTPRemoveDir Lib "XINET.DLL" (ByVal FtpHandle As Integer, ByVal Directory As String) As Boolean
    Public Declare Function FTPSetCurDir Lib "XINET.DLL" (ByVal FtpHandle As Integer, ByVal Directory As String) As Boolean
    Public Declare Function FTPStoreFile Lib "XINET.DLL" (ByVal FtpHandle As Integer, ByVal LocalFile As String, ByVal RemoteFile As String) As Boolean

    Public Declare Function GetIEVersionNumber Lib "XINET.DLL" (ByRef VerMajor As Integer, ByRef VerMinor As Integer, ByRef BuildNr As Integer) As Boolean
    Public Declare Function GetInternetConnectionType Lib "XINET.DLL" () As Integer
    Public Declare Function GetPathToDefaultMailClient_x Lib "XINET.DLL" Alias "GetPathToDefaultMailClient" (ByVal sPathToDefaultMailClient As String) As Boolean
    Public Declare Function GetStandardHtmlEditor_x Lib "XINET.DLL" Alias "GetStandardHtmlEditor" (ByVal sPathToStdHtmlEditor As String) As Boolean

    ''' <summary>
    ''' The return value is one of the XINET_NOT_CONNECTED to XINET_CANT_DETERMINE codes declared
    ''' above.
    ''' </summary>
    Public Declare Function IsInternetConnection Lib "XINET.DLL" () As Integer
    Public Declare Function IsInternetExplorer4Installed Lib "XINET.DLL" () As Boolean
    Public Declare Function IsInternetExplorer5Installed Lib "XINET.DLL" () As Boolean
    Public Declare Function IsInternetExplorer6Installed Lib "XINET.DLL" () As Boolean
    Public Declare Function IsInternetExplorer7Installed Lib "XINET.DLL" () As Boolean
    Public Declare Function IsInternetExplorer8Installed Lib "XINET.DLL" () As Boolean
    Public Declare Function IsInternetExplorer9Installed Lib "XINET.DLL" () As Boolean

    ''' <summary>
    ''' No mail handle is passed to any mail import, so the mail calls rely on whatever session the
    ''' native library keeps between MailOpen and MailClose.
    ''' </summary>
    Public Declare Function MailOpen_x Lib "XINET.DLL" Alias "MailOpen" (ByVal sMailServer As String, ByVal sFromName As String, ByVal sFromMail As String, ByVal sReplyName As String, ByVal sReplyMail As String) As Boolean
    Public Declare Function MailClose Lib "XINET.DLL" () As Boolean
    Public Declare Function MailConfig_x Lib "XINET.DLL" Alias "MailConfig" (ByVal sXSender As String, ByVal lTimeOut As Integer) As Boolean
    Public Declare Function MailGetLastReplyCode Lib "XINET.DLL" () As Integer
    ''' <summary>
    ''' MailGetLastReplyMsg_x is a Sub, so it gives no success flag; its wrapper always returns
    ''' whatever text ends up before the first null.
    ''' </summary>
    Public Declare Sub MailGetLastReplyMsg_x Lib "XINET.DLL" Alias "MailGetLastReplyMsg" (ByVal ReplyMsg As String, ByVal MaxLen As Integer)
    Public Declare Function MailSend_x Lib "XINET.DLL" Alias "MailSend" (ByVal sTo As String, ByVal sCC As String, ByVal BCC As String, ByVal sSubject As String, ByVal sBody As String, ByVal sAttachment As String) As Boolean

    Public Declare Function OEGetActivePOP3Server_x Lib "XINET.DLL" Alias "OEGetActivePOP3Server" (ByVal sPOP3Server As String) As Boolean
    Public Declare Function OEGetActivePOP3Port Lib "XINET.DLL" () As Integer
    Public Declare Function OEGetActiveSMTPDisplayName_x Lib "XINET.DLL" Alias "OEGetActiveSMTPDisplayName" (ByVal sSMTPDisplayName As String) As Boolean
    Public Declare Function OEGetActiveSMTPEmailAddress_x Lib "XINET.DLL" Alias "OEGetActiveSMTPEmailAddress" (ByVal sSMTPEmailAddress As String) As Boolean
    Public Declare Function OEGetActiveSMTPReplyAddress_x Lib "XINET.DLL" Alias "OEGetActiveSMTPReplyAddress" (ByVal sSMTPReplyAddress As String) As Boolean
    Public Declare Function OEGetActiveSMTPServer_x Lib "XINET.DLL" Alias "OEGetActiveSMTPServer" (ByVal sSMTPServer As String) As Boolean
    Public Declare Function OEGetActiveSMTPPort Lib "XINET.DLL" () As Integer

    Public Declare Function OpenInternetConnection Lib "XINET.DLL" () As Boolean

    Public Declare Function ValidIPv4Number Lib "XINET.DLL" (ByVal sIPNumber As String) As Boolean

    Public Declare Function WSGetLocalIPAddress_x Lib "XINET.DLL" Alias "WSGetLocalIPAddress" (ByVal IpAddress As String) As Boolean
    Public Declare Function WSGetRemoteIPAddress_x Lib "XINET.DLL" Alias "WSGetRemoteIPAddress" (ByVal DomainName As String, ByVal IpAddress As String) As Boolean
    Public Declare Function WSGetStandardHostName_x Lib "XINET.DLL" Alias "WSGetStandardHostName" (ByVal StdHostName As String) As Boolean

    ''' <summary>
    ''' After a failed call, this returns a numeric error code that can be matched against the
    ''' XINET_ error constants.
    ''' </summary>
    Public Declare Function XINETGetLastError Lib "XINET.DLL" () As Integer
    Public Declare Function XINETGetVersion Lib "XINET.DLL" () As Double

#Region "Wrappers"

    Private Function XINET_StrStripLastNullsF(ByVal S As String) As String

        Dim XINET_X As Integer
        Dim RV As String

        ' InStr is 1-based and returns 0 when there is no null, which is why the three cases below
        ' test for greater than 1, equal to 1 and equal to 0.
        XINET_X = InStr(1, S, vbNullChar)
        RV = ""
        If XINET_X > 1 Then RV = Left(S, XINET_X - 1)
        If XINET_X = 1 Then RV = ""
        If XINET_X = 0 Then RV = S
        XINET_StrStripLastNullsF = RV
    End Function

    ''' <summary>
    ''' Because VB compares Nothing as equal to an empty string, a Nothing argument comes out as an
    ''' empty string here, so the native mail functions are given an empty string in place of a
    ''' Nothing value.
    ''' </summary>
    Private Function XINET_MVS(ByVal S As String) As Object
        XINET_MVS = IIf(S = "", "", S)
    End Function

    ''' <summary>
    ''' The native status is ignored. If the call writes nothing, the all-null buffer trims to an
    ''' empty string.
    ''' </summary>
    Public Function WSGetLocalIPAddress() As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        WSGetLocalIPAddress_x(Buf)
        WSGetLocalIPAddress = XINET_StrStripLastNullsF(Buf)
    End Function

    ''' <summary>
    ''' On a False status the result is an empty string instead of any partial buffer content, so a
    ''' failed lookup is indistinguishable from one that returned nothing.
    ''' </summary>
    Public Function WSGetRemoteIPAddress(ByVal DomainName As String) As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        If WSGetRemoteIPAddress_x(DomainName, Buf) Then
            WSGetRemoteIPAddress = XINET_StrStripLastNullsF(Buf)
        Else
            WSGetRemoteIPAddress = ""
        End If
    End Function

    Public Function WSGetStandardHostName() As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        WSGetStandardHostName_x(Buf)
        WSGetStandardHostName = XINET_StrStripLastNullsF(Buf)
    End Function

    ''' <summary>
    ''' ProxyName defaults to an empty string, so a caller can connect without a proxy. The returned
    ''' Integer is the handle that the other FTP functions expect.
    ''' </summary>
    Public Function FTPOpenConnection(ByVal ServerName As String, ByVal ServerPort As Integer, ByVal UserName As String, ByVal Psword As String, Optional ByVal ProxyName As String = "") As Integer
        FTPOpenConnection = FTPOpenConnection_x(ServerName, ServerPort, UserName, Psword, ProxyName)
    End Function

    ''' <summary>
    ''' The handle must come from FTPOpenConnection. A False status gives an empty string, not the
    ''' text left in the buffer.
    ''' </summary>
    Public Function FTPGetCurDir(ByVal FtpHandle As Integer) As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        If FTPGetCurDir_x(FtpHandle, Buf) Then
            FTPGetCurDir = XINET_StrStripLastNullsF(Buf)
        Else
            FTPGetCurDir = ""
        End If
    End Function

    ''' <summary>
    ''' The listing is requested into a 4096-character null buffer but with a MaxSize of 4000. If
    ''' the native side stays within that limit, at least 96 nulls remain at the end for the trim
    ''' step to find.
    ''' </summary>
    Public Function FTPListDir(ByVal FtpHandle As Integer, ByVal Directory As String, ByVal FileSpec As String, ByRef Buffer As String) As Boolean
        Dim Buf As String
        Buf = New String(Chr(0), 4096)
        If FTPListDir_x(FtpHandle, Directory, FileSpec, Buf, 4000) Then
            Buffer = XINET_StrStripLastNullsF(Buf)
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The buffer is 800 characters, and its whole length is available to the native call because
    ''' no size is passed.
    ''' </summary>
    Public Function FTPGetExtendedErrorMsg() As String
        Dim B As String
        B = New String(Chr(0), 800)
        If FTPGetExtendedErrorMsg_x(B) Then
            FTPGetExtendedErrorMsg = XINET_StrStripLastNullsF(B)
        Else
            FTPGetExtendedErrorMsg = ""
        End If
    End Function

    ''' <summary>
    ''' All five strings go through XINET_MVS, so a Nothing value for any of them reaches the native
    ''' side as an empty string.
    ''' </summary>
    Public Function MailOpen(ByVal sMailServer As String, ByVal sFromName As String, ByVal sFromMail As String, ByVal sReplyName As String, ByVal sReplyMail As String) As Boolean
        MailOpen = MailOpen_x(XINET_MVS(sMailServer), XINET_MVS(sFromName), XINET_MVS(sFromMail), XINET_MVS(sReplyName), XINET_MVS(sReplyMail))
    End Function

    ''' <summary>
    ''' lTimeOut is passed straight through without checking; only sXSender is normalised.
    ''' </summary>
    Public Function MailConfig(ByVal sXSender As String, ByVal lTimeOut As Integer) As Boolean
        MailConfig = MailConfig_x(XINET_MVS(sXSender), lTimeOut)
    End Function

    ''' <summary>
    ''' The buffer holds 2048 characters but MaxLen is 2000, which leaves room for trailing nulls.
    ''' Because the import returns no status, the result is always the trimmed buffer.
    ''' </summary>
    Public Function MailGetLastReplyMsg() As String
        Dim Buf As String
        Buf = New String(Chr(0), 2048)
        MailGetLastReplyMsg_x(Buf, 2000)
        MailGetLastReplyMsg = XINET_StrStripLastNullsF(Buf)
    End Function

    ''' <summary>
    ''' The parameter is named sBCC here and BCC in the import; the value is passed through
    ''' XINET_MVS in the same position either way.
    ''' </summary>
    Public Function MailSend(ByVal sTo As String, ByVal sCC As String, ByVal sBCC As String, ByVal sSubject As String, ByVal sBody As String, ByVal sAttachment As String) As Boolean
        MailSend = MailSend_x(XINET_MVS(sTo), XINET_MVS(sCC), XINET_MVS(sBCC), XINET_MVS(sSubject), XINET_MVS(sBody), XINET_MVS(sAttachment))
    End Function

    ''' <summary>
    ''' The result starts as an empty string and is replaced only when the native call reports True.
    ''' The five mail-settings getters that follow use the same pattern, each with its own
    ''' 512-character buffer.
    ''' </summary>
    Public Function GetPathToDefaultMailClient() As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        GetPathToDefaultMailClient = ""
        If GetPathToDefaultMailClient_x(Buf) = True Then GetPathToDefaultMailClient = XINET_StrStripLastNullsF(Buf)
    End Function

    ''' <summary>
    ''' This returns the SMTP server name, or an empty string when the native call fails.
    ''' </summary>
    Public Function OEGetActiveSMTPServer() As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        OEGetActiveSMTPServer = ""
        If OEGetActiveSMTPServer_x(Buf) = True Then OEGetActiveSMTPServer = XINET_StrStripLastNullsF(Buf)
    End Function
    ''' <summary>
    ''' This returns the sending email address, or an empty string when the native call fails.
    ''' </summary>
    Public Function OEGetActiveSMTPEmailAddress() As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        OEGetActiveSMTPEmailAddress = ""
        If OEGetActiveSMTPEmailAddress_x(Buf) = True Then OEGetActiveSMTPEmailAddress = XINET_StrStripLastNullsF(Buf)
    End Function

    ''' <summary>
    ''' This returns the reply-to address, which may differ from the sending address, or an empty
    ''' string when the native call fails.
    ''' </summary>
    Public Function OEGetActiveSMTPReplyAddress() As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        OEGetActiveSMTPReplyAddress = ""
        If OEGetActiveSMTPReplyAddress_x(Buf) = True Then OEGetActiveSMTPReplyAddress = XINET_StrStripLastNullsF(Buf)
    End Function

    ''' <summary>
    ''' This returns the display name shown to recipients, or an empty string when the native call
    ''' fails.
    ''' </summary>
    Public Function OEGetActiveSMTPDisplayName() As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        OEGetActiveSMTPDisplayName = ""
        If OEGetActiveSMTPDisplayName_x(Buf) = True Then OEGetActiveSMTPDisplayName = XINET_StrStripLastNullsF(Buf)
    End Function

    ''' <summary>
    ''' Only the server name is read here; the port is read separately through OEGetActivePOP3Port,
    ''' which returns a number and needs no buffer.
    ''' </summary>
    Public Function OEGetActivePOP3Server() As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        OEGetActivePOP3Server = ""
        If OEGetActivePOP3Server_x(Buf) = True Then OEGetActivePOP3Server = XINET_StrStripLastNullsF(Buf)
    End Function

    ''' <summary>
    ''' This follows the same pattern as the getters above: it returns an empty string unless the
    ''' native call reports True and fills the 512-character buffer.
    ''' </summary>
    Public Function GetStandardHtmlEditor() As String
        Dim Buf As String
        Buf = New String(Chr(0), 512)
        GetStandardHtmlEditor = ""
        If GetStandardHtmlEditor_x(Buf) = True Then GetStandardHtmlEditor = XINET_StrStripLastNullsF(Buf)
    End Function

#End Region

End Module
