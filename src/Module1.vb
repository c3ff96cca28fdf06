Option Compare Text

Module Module1
    Sub Main()
        'In this example, the class DSMWebServiceAPIService contains all of the methods that can be called on the Web Service Service.
        Const strManager As String = "dsm-manager.example"
        ' Every call in this run goes to this one endpoint; the manager name is passed separately
        ' in each login round.
        Dim DSMclient As New DSMWebServiceAPIService(My.Settings.ManagerUrl)

        'Unified Login Example
        'Before you call on DSM Web Service Service, you must login to DSM Web Service Service.
        Dim strSessionID As String = DoUnifiedLogin(DSMclient, strManager, True, False, False)

        'After you finish using the proxy class, make sure to log out of the DSM Web Service session.
        Try
            Dim CreateSoftwarePackageProcedureGroupProperties1 As New CreateSoftwarePackageProcedureGroupProperties
            With CreateSoftwarePackageProcedureGroupProperties1
                .nameSupplied = True
                .name = "_mytest"
                .commentSupplied = True
                .comment = "Test Test"
            End With

            ' MsgBox blocks until the user closes it, so the logout in Finally runs only after the
            ' result has been shown.
            MsgBox(DSMclient.CreateSoftwarePackageProcedureGroup(strSessionID, CreateSoftwarePackageProcedureGroupProperties1))

        Finally
            ' Login runs before the Try, so if it throws, this Finally never runs and
            ' DoUnifiedLogin releases its own partial session. A Nothing session ID means no
            ' session was opened, so nothing is logged out.
            If Not String.IsNullOrWhiteSpace(strSessionID) Then Call DSMclient.Logout(strSessionID)
        End Try
    End Sub


        ' This function takes the remote DSM Web Service object and destination manager 
        ' as input along with a Boolean indicating what components to be used on this 
        ' manager so that each request to the manager can be challenged with the highest 
        ' security level needed to perform the given request.
        ' The caller should release the session with the remote manager when done.
        ' Logout from the specified remote DSM Web Service manager. If not done, a memory leak 
        ' of this session handle would result on that remote manager.
        '===========================================================================================
    Public Function DoUnifiedLogin(ByVal DSMClient As DSMWebServiceAPIService, ByVal strManager As String, ByVal bolSD As Boolean, ByVal bolOSIM As Boolean, ByVal bolAM As Boolean) As String

        ' Stays Nothing when the guard below fails or no component flag is set, so callers must
        ' accept a Nothing result.
        Dim strSessionID As String = Nothing

        ' Any failure in the rounds below reaches the Catch, which releases the partly built
        ' session before rethrowing.
        Try
            ' A missing client or blank manager returns Nothing without contacting the server.
            If (DSMClient IsNot Nothing) AndAlso Not String.IsNullOrWhiteSpace(strManager) Then

                ' Determine if some component on the current remote DSM Web Service manager requires authentication
                ' to decide if the login process will authenticate or not
                Dim boolNeedAuthentication As Boolean = True
                ' With all three flags False no server call is made; Main passes only bolSD as
                ' True.
                If Not bolSD AndAlso Not bolOSIM AndAlso Not bolAM Then
                    ' e.g. neither of Storage Manager (that had SD, AM & OSIM embedded), OSIM, or AM are installed
                    boolNeedAuthentication = False
                End If

                ' The core round must run first, because GetInstalledComponents3 and the later
                ' rounds are called with the session ID it produces.
                If boolNeedAuthentication Then
                    ' Finally, check what components are installed on the current remote DSM Web Service manager that has SD, OSIM or AM installed
                    ' If Yes, authenticate and capture each of those components in the sequence as required, 
                    ' SD before AM before OSIM
                    Call InternalSPPIAuthenticator(DSMClient, strManager, CompRequiresAuthentication.COREQUIRESAUTHENTICATION, strSessionID)

                    ' Get the current DSM Web Service manager type
                    Dim ComponentStatusList As ComponentStatus() = DSMClient.GetInstalledComponents3(strSessionID, New DsmComponents() {DsmComponents.SOFTWAREDELIVERY, DsmComponents.OSIM, DsmComponents.ASSETMANAGER})

                    ' Rounds run in the order the server lists the components, not the order of
                    ' the request array. A component that is not INSTALLED, or whose flag is
                    ' False, gets no round and no error. A Nothing list raises
                    ' NullReferenceException, which the Catch handles like any other failure.
                    For Each ComponentStatus1 As ComponentStatus In ComponentStatusList
                        ' Verify the current component status first
                        With ComponentStatus1
                            ' Each entry matches at most one branch, so a component listed twice
                            ' would be authenticated twice.
                            If bolSD AndAlso .component = DsmComponents.SOFTWAREDELIVERY AndAlso .status = DsmComponentStatus.INSTALLED Then
                                Call InternalSPPIAuthenticator(DSMClient, strManager, CompRequiresAuthentication.SDREQUIRESAUTHENTICATION, strSessionID)
                            ElseIf bolOSIM AndAlso .component = DsmComponents.OSIM AndAlso .status = DsmComponentStatus.INSTALLED Then
                                Call InternalSPPIAuthenticator(DSMClient, strManager, CompRequiresAuthentication.OSIMREQUIRESAUTHENTICATION, strSessionID)
                            ElseIf bolAM AndAlso .component = DsmComponents.ASSETMANAGER AndAlso .status = DsmComponentStatus.INSTALLED Then
                                Call InternalSPPIAuthenticator(DSMClient, strManager, CompRequiresAuthentication.AMREQUIRESAUTHENTICATION, strSessionID)
                            End If
                        End With
                    Next
                End If
            End If
        Catch
            ' strSessionID is shared ByRef with every round, so it holds whatever the last round
            ' left. Logout happens only if some round produced one. The bare Throw below keeps the
            ' original exception and stack trace.
            If Not String.IsNullOrWhiteSpace(strSessionID) Then
                ' e.g. some exception occurred while challenging the destination manader before returning a session hande
                ' Need to logoff/release the possibly acquired session resources
                DSMClient.Logout(strSessionID)
                strSessionID = Nothing
            End If

            ' Re-throw the "current" exception
            Throw
        End Try

        ' The caller owns this session and must call Logout on it; Main does so in its Finally.
        Return strSessionID
    End Function

    '===========================================================================================
    ' Authenticator based on Microsoft SSP Interface (SSPI) to use a standard based and a very 
    ' secure application of NT Authentication. Instead of being dependent upon NTLM, it is platform 
    ' independent and can use NTLM if Kerberos is not available.
    ' Use this method to login to DSM Web Service Services using SSPI in 5 consecutive steps:
    '  1. Get the user credentials from the OS { AcquireCredentialsHandle }
    '  2. Create an initial dummy security context { InitializeSecurityContext }
    '  3. Retrieve initial TOKEN value from the dummy security context { SecBuffer[0].pvBuffer }
    '  4. Authenticate the User credentials with DSM { WSChallenge2 }
    '  5. Create the real security context with the authentication token from DSM { InitializeSecurityContext }
    '  6. Use/Compute the Authentication token { WSAuthenticate } or "sign" walk-around
    ' The "sign" walk-around is when you pass the returned security context to either WSAuthenticate or 
    ' WSChallenge2 functions to extract the authentication token to be passed to the DSM Web Service function:
    '  7. Call WSChallenge2 with real context token to get final token for this DSM Web Service
    '  8. Call WSAuthenticate with the challenged token and the proper component information
    ' Please note that this method assume a valid Microsoft Windows authentication server for NTLM
    '===========================================================================================
    Private Sub InternalSPPIAuthenticator(ByVal DSMClient As DSMWebServiceAPIService, ByVal strManager As String, ByVal intComponent As CompRequiresAuthentication, _
                                                  ByRef strSessionID As String)
        ' One SSPI challenge-response round for intComponent. strSessionID is ByRef, so a session
        ' set during the round reaches the caller and the next round. SSPI failures surface as
        ' Win32Exception, and unmanaged blocks, the context and the credential handle are released
        ' on every path.
        Dim rc As Integer
        Dim ctx As CtxtHandle
        Dim newctx As CtxtHandle
        Dim cred As CredHandle
        Dim atr As Integer
        Dim exp As Long
        Dim strServerToken As String = Nothing
        Dim bolAuthenticated As Boolean
        Dim inBuffer() As Byte  ' This will be the token to send to the DSM Web Service Service or DSM Web Service Service
        Dim outBuffer() As Byte ' This will be the returned Server Fault response

        ' Step 1 - Acquire Credentials
        Dim cbuff As SecBuffer
        ' A Nothing principal selects the current logon's credentials. OUTBOUND is used because
        ' this side starts the exchange.
        rc = AcquireCredentialsHandle(Nothing, NTLMSP_NAME, SECPKG_CRED.SECPKG_CRED_OUTBOUND, IntPtr.Zero, IntPtr.Zero, IntPtr.Zero, IntPtr.Zero, cred, exp)
        If rc = SEC_E_OK Then
            Try
                ' Step 3 - OS Token
                cbuff.cbBuffer = 0
                ' A zero length and a null pointer, combined with ISC_REQ_ALLOCATE_MEMORY, let
                ' SSPI allocate the token itself. That is why the token is released with
                ' FreeContextBuffer and not FreeHGlobal.
                cbuff.BufferType = SECBUFFER_TYPE.SECBUFFER_TOKEN
                cbuff.pvBuffer = IntPtr.Zero

                Dim sbufdesc, newsbufdesc As SecBufferDesc
                sbufdesc.cBuffers = 1
                sbufdesc.ulVersion = SECBUFFER_VERSION
                ' SSPI writes the token length and pointer into this block, not into cbuff, so
                ' results are read back with PtrToStructure.
                sbufdesc.pBuffers = Runtime.InteropServices.Marshal.AllocHGlobal(Runtime.InteropServices.Marshal.SizeOf(cbuff))
                Try
                    Runtime.InteropServices.Marshal.StructureToPtr(cbuff, sbufdesc.pBuffers, False)
                    ' The first call has no existing context and no input token. Only
                    ' SEC_I_CONTINUE_NEEDED proceeds; any other status throws Win32Exception
                    ' with no server call.
                    rc = InitializeSecurityContext1(cred, IntPtr.Zero, Nothing, ISC_REQ.ISC_REQ_ALLOCATE_MEMORY, 0, SECURITY_DREP.SECURITY_NATIVE_DREP, newsbufdesc, 0, ctx, sbufdesc, atr, exp)
                    If rc = SEC_I_CONTINUE_NEEDED Then
                        Try
                            Try
                                cbuff = CType(Runtime.InteropServices.Marshal.PtrToStructure(sbufdesc.pBuffers, cbuff.GetType), SecBuffer)
                                ' The upper bound is the length minus one, so a 40-byte token gives
                                ' indices 0 to 39.
                                ReDim inBuffer(cbuff.cbBuffer - 1)
                                Runtime.InteropServices.Marshal.Copy(cbuff.pvBuffer, inBuffer, 0, inBuffer.Length)
                            Finally
                                ' Releases the SSPI-allocated token even when the copy fails; inBuffer
                                ' already holds its own copy.
                                FreeContextBuffer(cbuff.pvBuffer)
                            End Try

                            ' The token travels as base64 text. A Nothing strServerToken makes the
                            ' next line throw ArgumentNullException.
                            DSMClient.WSChallenge2(strSessionID, strManager, Nothing, intComponent, InternalCreateAuthenticationData(Convert.ToBase64String(inBuffer)), strServerToken)
                            inBuffer = Convert.FromBase64String(strServerToken)

                            ' Step 5 - New context from DSM Web Service challenge
                            Dim cbuffServer As New SecBuffer
                            cbuffServer.BufferType = SECBUFFER_TYPE.SECBUFFER_TOKEN
                            cbuffServer.cbBuffer = inBuffer.Length
                            cbuffServer.pvBuffer = Runtime.InteropServices.Marshal.AllocHGlobal(inBuffer.Length)
                            Try
                                Runtime.InteropServices.Marshal.Copy(inBuffer, 0, cbuffServer.pvBuffer, inBuffer.Length)

                                Dim sbufServer As New SecBufferDesc
                                sbufServer.cBuffers = 1
                                sbufServer.ulVersion = SECBUFFER_VERSION
                                sbufServer.pBuffers = Runtime.InteropServices.Marshal.AllocHGlobal(Runtime.InteropServices.Marshal.SizeOf(cbuffServer.GetType))
                                Try
                                    Runtime.InteropServices.Marshal.StructureToPtr(cbuffServer, sbufServer.pBuffers, False)
                                    ' Continues ctx with the server's challenge. Output goes into the
                                    ' same sbufdesc block, so the response token is read back from
                                    ' there again. Only SEC_E_OK is accepted.
                                    rc = InitializeSecurityContext2(cred, ctx, Nothing, ISC_REQ.ISC_REQ_ALLOCATE_MEMORY, 0, SECURITY_DREP.SECURITY_NATIVE_DREP, sbufServer, 0, newctx, sbufdesc, atr, exp)
                                    If rc = SEC_E_OK Then
                                        Try
                                            cbuff = CType(Runtime.InteropServices.Marshal.PtrToStructure(sbufdesc.pBuffers, cbuff.GetType), SecBuffer)
                                            ReDim outBuffer(cbuff.cbBuffer - 1)
                                            Runtime.InteropServices.Marshal.Copy(cbuff.pvBuffer, outBuffer, 0, outBuffer.Length)
                                        Finally
                                            FreeContextBuffer(cbuff.pvBuffer)
                                        End Try

                                        ' Step 7 - Final token exchange
                                        DSMClient.WSAuthenticate(strSessionID, strManager, intComponent, InternalCreateAuthenticationData(Convert.ToBase64String(outBuffer)), bolAuthenticated)
                                        If Not bolAuthenticated Then
                                            Throw New System.Security.Authentication.AuthenticationException("The manager did not authenticate the session.")
                                        End If
                                    Else
                                        ' Carries the SSPI status code out to the Catch in
                                        ' DoUnifiedLogin.
                                        Throw New System.ComponentModel.Win32Exception(rc)
                                    End If
                                Finally
                                    ' Frees run in reverse order of allocation, and each block is
                                    ' released even if a later step threw.
                                    Runtime.InteropServices.Marshal.FreeHGlobal(sbufServer.pBuffers)
                                End Try
                            Finally
                                Runtime.InteropServices.Marshal.FreeHGlobal(cbuffServer.pvBuffer)
                            End Try
                        Finally
                            ' Step 8 - Delete the Security Context to free resources
                            DeleteSecurityContext(ctx)
                        End Try
                    Else
                        Throw New System.ComponentModel.Win32Exception(rc)
                    End If
                Finally
                    ' Runs on every path, including when the first call did not return
                    ' SEC_I_CONTINUE_NEEDED.
                    Runtime.InteropServices.Marshal.FreeHGlobal(sbufdesc.pBuffers)
                End Try
            Finally
                ' Step 2 - Freed Credentials
                FreeCredentialsHandle(cred)
            End Try
        Else
            ' Reached only when credentials could not be acquired; no handle exists, so nothing is
            ' freed.
            Throw New System.ComponentModel.Win32Exception(rc)
        End If
    End Sub

    '===========================================================================================
    ' This method creates the authentication data to be passed around. Nothing smart here.
    '===========================================================================================
    Private Function InternalCreateAuthenticationData(ByVal strBase64Data As String) As AuthenticationData
        ' size is the character count of the base64 text, not the raw token length: a 40-byte
        ' token encodes to 56 characters (14 groups of 4). Len of Nothing is 0.
        Return New AuthenticationData With { _
            .authenticationData = strBase64Data, _
            .size = Len(strBase64Data) _
        }
    End Function

    Friend Const NTLMSP_NAME As String = "NTLM" ' Or Negotiate
    Friend Const SECBUFFER_VERSION As Integer = 0


    '==================================================================================================

    <FlagsAttribute()> _
    Friend Enum SECBUFFER_TYPE As Integer
        SECBUFFER_EMPTY = 0
        SECBUFFER_DATA = 1
        SECBUFFER_TOKEN = 2
        SECBUFFER_PKG_PARAMS = 3
        SECBUFFER_MISSING = 4
        SECBUFFER_EXTRA = 5
        SECBUFFER_STREAM_TRAILER = 6
        SECBUFFER_STREAM_HEADER = 7
        SECBUFFER_NEGOTIATION_INFO = 8
        SECBUFFER_PADDING = 9
        SECBUFFER_STREAM = 10
        SECBUFFER_MECHLIST = 11
        SECBUFFER_MECHLIST_SIGNATURE = 12
        SECBUFFER_TARGET = 13
        SECBUFFER_CHANNEL_BINDINGS = 14
        SECBUFFER_CHANGE_PASS_RESPONSE = 15
        SECBUFFER_TARGET_HOST = 16
        SECBUFFER_ALERT = 17
        ''' <summary>
        ''' And-ing a buffer type with this mask leaves only the attribute bits, since values 0 to
        ''' 17 occupy the low bits.
        ''' </summary>
        SECBUFFER_ATTRMASK = &HF0000000
        SECBUFFER_READONLY = &H80000000
        SECBUFFER_READONLY_WITH_CHECKSUM = &H10000000
        SECBUFFER_RESERVED = &H60000000
    End Enum

    Friend Enum SECPKG_CRED As Integer
        SECPKG_CRED_INBOUND = 1
        SECPKG_CRED_OUTBOUND = 2
        SECPKG_CRED_BOTH = 3
    End Enum

    Friend Enum SECURITY_DREP As Integer
        SECURITY_NETWORK_DREP = 0
        SECURITY_NATIVE_DREP = &H10
    End Enum

    <FlagsAttribute()> _
    Friend Enum ISC_REQ As Integer
        ISC_REQ_DELEGATE = 1
        ISC_REQ_MUTUAL_AUTH = 2
        ISC_REQ_REPLAY_DETECT = 4
        ISC_REQ_SEQUENCE_DETECT = 8
        ISC_REQ_CONFIDENTIALITY = &H10
        ISC_REQ_USE_SESSION_KEY = &H20
        ISC_REQ_PROMPT_FOR_CREDS = &H40
        ISC_REQ_USE_SUPPLIED_CREDS = &H80
        ISC_REQ_ALLOCATE_MEMORY = &H100
        ISC_REQ_USE_DCE_STYLE = &H200
        ISC_REQ_DATAGRAM = &H400
        ISC_REQ_CONNECTION = &H800
        ISC_REQ_CALL_LEVEL = &H1000
        ISC_REQ_FRAGMENT_SUPPLIED = &H2000
        ISC_REQ_EXTENDED_ERROR = &H4000
        ISC_REQ_STREAM = &H8000
        ISC_REQ_INTEGRITY = &H10000
        ISC_REQ_IDENTIFY = &H20000
        ISC_REQ_NULL_SESSION = &H40000
        ISC_REQ_MANUAL_CRED_VALIDATION = &H80000
        ISC_REQ_RESERVED1 = &H100000
        ISC_REQ_FRAGMENT_TO_FIT = &H200000
        ISC_REQ_FORWARD_CREDENTIALS = &H400000
        ISC_REQ_NO_INTEGRITY = &H800000
        ISC_REQ_USE_HTTP_STYLE = &H1000000
    End Enum

    Friend Const SEC_E_OK As Integer = 0
    Friend Const SEC_I_CONTINUE_NEEDED As Integer = &H90312
    Friend Const SEC_I_COMPLETE_NEEDED As Integer = &H90313
    Friend Const SEC_I_COMPLETE_AND_CONTINUE As Integer = &H90314

    ''' <summary>
    ''' Declare without Unicode marshals strings as ANSI, matching the A entry point. ptsExpiry is a
    ''' 64-bit Long to match the native timestamp.
    ''' </summary>
    Friend Declare Function AcquireCredentialsHandle Lib "secur32.dll" Alias "AcquireCredentialsHandleA" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal pszPrincipal As String, ByVal pszPackage As String, ByVal fCredentialUse As SECPKG_CRED, ByVal pvLogonID As IntPtr, ByVal pAuthData As IntPtr, ByVal pGetKeyFn As IntPtr, ByVal pvGetKeyArgument As IntPtr, ByRef phCredential As CredHandle, ByRef ptsExpiry As Long) As Integer

    ''' <summary>
    ''' Field order and Sequential layout must match the native structure, because it is read and
    ''' written through raw pointers.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> _
    Friend Structure SecBufferDesc
        Public ulVersion As Integer
        Public cBuffers As Integer
        Public pBuffers As IntPtr
    End Structure
    ''' <summary>
    ''' The size depends on pointer width: 12 bytes in a 32-bit process and 16 in a 64-bit one.
    ''' Marshal.SizeOf accounts for this; a fixed number would not.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> _
    Friend Structure SecBuffer
        Public cbBuffer As Integer
        Public BufferType As SECBUFFER_TYPE
        Public pvBuffer As IntPtr
    End Structure
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> _
    Friend Structure CredHandle
        Public dwLower As IntPtr
        Public dwUpper As IntPtr
    End Structure
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> _
    Friend Structure CtxtHandle
        Public dwLower As IntPtr
        Public dwUpper As IntPtr
    End Structure

    Friend Declare Function FreeCredentialsHandle Lib "secur32.dll" Alias "FreeCredentialsHandle" (ByRef phCredential As CredHandle) As Integer

    ''' <summary>
    ''' Both declarations share one entry point. This one takes phContext as IntPtr so IntPtr.Zero
    ''' can mean no context yet; the next passes an existing CtxtHandle ByRef.
    ''' </summary>
    Friend Declare Function InitializeSecurityContext1 Lib "secur32.dll" Alias "InitializeSecurityContextA" (ByRef phCredential As CredHandle, ByVal phContext As IntPtr, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal pszTargetName As String, ByVal fContextReq As ISC_REQ, ByVal Reserved1 As Integer, ByVal TargetDataRep As SECURITY_DREP, ByRef pInput As SecBufferDesc, ByVal Reserved2 As Integer, ByRef phNewContext As CtxtHandle, ByRef pOutput As SecBufferDesc, ByRef pfContextAttr As Integer, ByRef ptsExpiry As Long) As Integer
    Friend Declare Function InitializeSecurityContext2 Lib "secur32.dll" Alias "InitializeSecurityContextA" (ByRef phCredential As CredHandle, ByRef phContext As CtxtHandle, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal pszTargetName As String, ByVal fContextReq As ISC_REQ, ByVal Reserved1 As Integer, ByVal TargetDataRep As SECURITY_DREP, ByRef pInput As SecBufferDesc, ByVal Reserved2 As Integer, ByRef phNewContext As CtxtHandle, ByRef pOutput As SecBufferDesc, ByRef pfContextAttr As Integer, ByRef ptsExpiry As Long) As Integer

    Friend Declare Function FreeContextBuffer Lib "secur32.dll" Alias "FreeContextBuffer" (ByVal pvContextBuffer As IntPtr) As Integer
    Friend Declare Function DeleteSecurityContext Lib "secur32.dll" Alias "DeleteSecurityContext" (ByRef phContext As CtxtHandle) As Integer

End Module
