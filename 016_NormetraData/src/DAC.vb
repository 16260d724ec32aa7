Option Strict On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading


Public MustInherit Class DAC
    Implements IDisposable

    Private _oConn As New SqlConnection
    Private _dsCommand As SqlDataAdapter
    Protected _sServer As String = ""
    Protected _sDB As String = ""
    Protected _sUser As String = ""
    Protected _sPwd As String = ""
    Protected _sConn As String = ""
    Private _sSQLUser As String = ""
    Private _sSQLPwd As String = ""
    Private _bConnStringSet As Boolean = False
    Private _bStartedTrans As Boolean = False
    Private _oTrans As SqlTransaction
    Private _sApplicationName As String = ""
    Private _EncrpytionLevel As Int32 = 1

    Protected Enum AuthenticationMode
        SQLAuthentication
        WindowsAuthentication
    End Enum

    Protected _AuthenticationMode As AuthenticationMode = AuthenticationMode.SQLAuthentication

    Private _sConfigSettingServerName As String = "Server"
    Private _sConfigSettingDBName As String = "DB"
    Private _sConfigSettingUserName As String = "UserName"
    Private _sConfigSettingPwd As String = "Pwd"

    ' The performance counter and its frequency, read through Stopwatch (Kernel32 is not there under Mono on Linux).
    Public Shared Function QueryPerformanceCounter(ByRef X As Long) As Short
        X = System.Diagnostics.Stopwatch.GetTimestamp() : Return 1
    End Function
    Public Shared Function QueryPerformanceFrequency(ByRef X As Long) As Short
        X = System.Diagnostics.Stopwatch.Frequency : Return 1
    End Function

    Protected Property EncryptionLevel() As Int32
        Get
            Return _EncrpytionLevel
        End Get
        Set(ByVal value As Int32)
            Select Case value
                Case 1, 2
                    _EncrpytionLevel = value
                Case Else
                    Throw New ApplicationException("Only encryption levels 1 and 2 are supported")
            End Select
        End Set
    End Property

    Protected Property ApplicationName() As String
        Get
            Return _sApplicationName
        End Get
        Set(ByVal value As String)
            _sApplicationName = value
        End Set
    End Property

    Protected Property ConnTimeout() As Int32
        Get
            Return _oConn.ConnectionTimeout
        End Get
        Set(ByVal value As Int32)
            setConnctionString(value)
        End Set
    End Property

    Public Sub New()

    End Sub

    Protected Sub New(ByVal sSQLUser As String, ByVal sSQLPWD As String)
        MyBase.New()
        _sSQLUser = sSQLUser
        _sSQLPwd = sSQLPWD
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _oConn.Dispose()
        _oConn = Nothing
    End Sub


    <System.ComponentModel.CategoryAttribute("Settings"), System.ComponentModel.DescriptionAttribute("Name of the configuration setting key that holds the server name, will default to 'Server'")>
    Protected Property ConfigSettingServerName() As String
        Get
            Return _sConfigSettingServerName
        End Get
        Set(ByVal value As String)
            _sConfigSettingServerName = value
        End Set
    End Property

    <System.ComponentModel.CategoryAttribute("Settings"), System.ComponentModel.DescriptionAttribute("Name of the configuration setting key that holds the database name, will default to 'DB'")>
    Protected Property ConfigSettingDBName() As String
        Get
            Return _sConfigSettingDBName
        End Get
        Set(ByVal value As String)
            _sConfigSettingDBName = value
        End Set
    End Property

    <System.ComponentModel.CategoryAttribute("Settings"), System.ComponentModel.DescriptionAttribute("Name of the configuration setting key that holds the user name to connect to the database with, will default to 'UserName'")>
    Protected Property ConfigSettingUserName() As String
        Get
            Return _sConfigSettingUserName
        End Get
        Set(ByVal value As String)
            _sConfigSettingUserName = value
        End Set
    End Property

    <System.ComponentModel.CategoryAttribute("Settings"), System.ComponentModel.DescriptionAttribute("Name of the configuration setting key that holds the password to connect to the database, will default to 'Pwd'")>
    Protected Property ConfigSettingPwd() As String
        Get
            Return _sConfigSettingPwd
        End Get
        Set(ByVal value As String)
            _sConfigSettingPwd = value
        End Set
    End Property


    Private Sub openConn()
        If Not _bConnStringSet Then
            setConnctionString(15)
        End If
        If _oConn.State <> System.Data.ConnectionState.Open Then
            Try
                _oConn.Open()
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub

    Public Sub closeConn()
        Dim bCloseConn As Boolean = True
        Try
            If _oConn.State <> ConnectionState.Closed Then
                If _bStartedTrans Then
                    bCloseConn = _oTrans.Connection Is Nothing
                End If

                If bCloseConn Then
                    _oConn.Close()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Protected Sub setConnctionString(ByVal ConnTimeout As Int32)
        If _oConn.State = ConnectionState.Closed Then
            _sConn = GetConnectionString(ConnTimeout)
            _oConn.ConnectionString = _sConn
        End If

        _bConnStringSet = True
    End Sub

    Private Function GetConnectionString(ByVal ConnTimeout As Int32) As String
        Dim ConfigReader As System.Collections.Specialized.NameValueCollection =
            System.Configuration.ConfigurationSettings.AppSettings
        Dim Result As String = ""           ' to be returned
        ' Get server and database

        If _sServer = String.Empty Then
            _sServer = If(ConfigReader.Item(_sConfigSettingServerName), "")
        End If

        If _sDB = String.Empty Then
            _sDB = If(ConfigReader.Item(_sConfigSettingDBName), "")
        End If

        ' If we are doing SQL authentication (user ID and password not encrypted) then get those
        If _AuthenticationMode = AuthenticationMode.SQLAuthentication Then
            If _sUser = String.Empty Then
                If _sSQLUser = String.Empty Then
                    _sUser = ConfigReader.Item(_sConfigSettingUserName)
                Else
                    _sUser = _sSQLUser
                End If
            End If

            If _sPwd = String.Empty Then
                If _sSQLPwd = String.Empty Then
                    _sPwd = decrypt(ConfigReader.Item(_sConfigSettingPwd))
                Else
                    _sPwd = _sSQLPwd
                End If
            End If
        End If

        Try
            Dim sError As String = ""

            ' Ensure we have all the information we need
            If _sDB.Length = 0 Then
                sError = "Database not specified"
            End If

            If _sServer.Length = 0 Then
                If sError.Length <> 0 Then
                    sError &= ControlChars.CrLf      ' Add crlf
                End If

                sError &= "Server name not specified"
            End If

            If sError.Length <> 0 Then
                Throw New ApplicationException(sError)
            End If

            If _AuthenticationMode = AuthenticationMode.SQLAuthentication Then
                If _sUser.Length = 0 Then
                    If sError.Length <> 0 Then
                        sError &= ControlChars.CrLf
                    End If

                    sError &= "User name not specified"
                End If
                If _sPwd.Length = 0 Then
                    If sError.Length <> 0 Then
                        sError &= ControlChars.CrLf
                    End If

                    sError &= "Password not specified"
                End If

                If sError.Length <> 0 Then
                    Throw New ApplicationException(sError)
                End If


                Result = _
                    "Initial Catalog=" & _sDB &
                    ";Data Source=" & _sServer &
                    ";Integrated Security=False" &
                    ";User ID=" & _sUser &
                    ";Password=" & _sPwd &
                    ";Connection Timeout=" & ConnTimeout
            Else
                Result =
                    "Integrated Security=SSPI" &
                    ";Persist Security Info=False" &
                    ";Initial Catalog=" & _sDB &
                    ";Data Source=" & _sServer &
                    ";Connection Timeout=" & ConnTimeout
            End If


            If _sApplicationName.Length > 0 Then
                Result &= ";Application Name=" & _sApplicationName
            End If

            Return Result
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ' Create a SqlCommand object and set the command type to Stored Procedure.
    ' Set the return value parameter.
    Protected Function getRoeCommand() As SqlCommand
        Dim oCmd As New SqlCommand

        ' Set the type of the command and add the RETURN_VALUE parameter.
        With oCmd
            .CommandType = CommandType.StoredProcedure
            .Parameters.Add(New SqlParameter("RETURN_VALUE", SqlDbType.Int, 4, ParameterDirection.ReturnValue, False, 0, 0, "", DataRowVersion.Current, 0))
        End With

        Return oCmd
    End Function

    Public Function GetTransaction(Optional ByVal IsolationLevel As IsolationLevel = System.Data.IsolationLevel.ReadCommitted) As SqlTransaction
        Try
            openConn()
            _oTrans = _oConn.BeginTransaction(IsolationLevel)
            _bStartedTrans = True
            Return _oTrans
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    Public Function GetConnection(Optional ByVal ConnTimeout As Int32 = 15) As SqlConnection
        Try
            Dim oConn As New SqlConnection(GetConnectionString(ConnTimeout))
            Return oConn
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function AttemptConnection(Optional ByVal ConnTimeout As Int32 = 15) As Boolean
        ' This function will drop the connection after creating it
        Dim oConn As SqlConnection

        Try
            oConn = GetConnection(ConnTimeout)
            oConn.Open()
            Return True
        Catch ex As Exception
            Return False
        Finally
            If oConn IsNot Nothing Then
                oConn.Dispose()
            End If
        End Try
    End Function


    Protected Overridable Function CheckLogin(Optional ByVal sSQLUser As String = "", _
        Optional ByVal sSQLPWD As String = "") As Boolean
        Try
            If sSQLPWD <> String.Empty Then
                _sSQLPwd = sSQLPWD
            End If

            If sSQLUser <> String.Empty Then
                _sSQLUser = sSQLUser
            End If
            openConn()
            closeConn()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Protected Overridable Function runSPDS(ByRef oCmd As SqlCommand, Optional ByRef oTrans As SqlTransaction = Nothing, Optional ByVal bDoNotUseTransaction As Boolean = False) As DataSet
        Dim oAdapter As New SqlDataAdapter
        Dim oDS As New DataSet
        Dim bStartedTrans As Boolean

        ' set up a default error message
        Dim sError As String = ""

        ' set up a default error return value
        Dim nReturnCode As Integer = 0

        ' Indicates whether this function started the transaction (will check this in catch to see if I need to roll it back)
        bStartedTrans = False

        Try
            If oTrans IsNot Nothing Then
                oCmd.Transaction = oTrans
                oCmd.Connection = oTrans.Connection
            Else
                If bDoNotUseTransaction Then
                    ' NOTE: 99% of ALL procs we will actually want to use transactions.
                    '		However, stored procedures that call the ErrorCode_SEL procedure
                    '		AND are merely READ operations (no updates at all) should use the
                    '		bDoNotUseTransaction paramter and pass in a TRUE value.  This is 
                    '		because a READ operation (even a "dirty read") FROM WITHIN A TRANSACTION
                    '		get placed in the TempDB causing problems.  So read procedures set the
                    '		TRANSACTION ISOLATION LEVEL to READ UNCOMMITTED and call this function with the
                    '		TRUE value for this parameter, so not UNCOMITTED READS get logged.
                    ' don't use a transaction
                    oCmd.Connection = _oConn
                Else
                    oTrans = GetTransaction(System.Data.IsolationLevel.ReadUncommitted)

                    oCmd.Transaction = oTrans
                    oCmd.Connection = oTrans.Connection
                    bStartedTrans = True
                End If
                openConn()
            End If

            With oAdapter
                .SelectCommand = oCmd
                .Fill(oDS)

                ' this code sets the columns to ColumnMapping = Attribute
                SetColumnMappingToAttributeBased(oDS)

                .Dispose()
            End With


            ' Get the RETURN_VALUE
            nReturnCode = CInt(oCmd.Parameters("RETURN_VALUE").Value)
            If nReturnCode <> 0 Then
                sError = resolveErrorCode(nReturnCode, oTrans)
                Throw New ApplicationException(sError)
            End If
            If bStartedTrans Then
                oTrans.Commit()
                oTrans.Dispose()
                oTrans = Nothing
            End If

            Return oDS
        Catch ex As Exception
            If bStartedTrans Then
                If oTrans IsNot Nothing Then
                    oTrans.Rollback()
                    oTrans.Dispose()
                    oTrans = Nothing
                End If
            End If
            Throw ex
        Finally
            oCmd.Connection = Nothing

            If oTrans Is Nothing Then
                closeConn()
            End If
        End Try
    End Function

    Protected Overridable Function runSPDSTrace(ByRef oCmd As SqlCommand, ByRef sTrace As String, _
        Optional ByRef oTrans As SqlTransaction = Nothing, Optional ByVal bDoNotUseTransaction As Boolean = False) As DataSet
        ' This variables are only used with calls to the QueryPerformanceCounter function below
        Dim l, lNow, lStart, lEnd, lTotalStart As Long
        Dim oAdapter As New SqlDataAdapter
        Dim oDS As New DataSet
        Dim bStartedTrans As Boolean
        ' set up a default error message
        Dim sError As String = ""
        ' set up a default error return value
        Dim nReturnCode As Integer = 0

        ' Indicates whether this function started the transaction 
        ' (will check this in catch to see if I need to roll it back)
        bStartedTrans = False
        sTrace = ""

        Try
            QueryPerformanceCounter(lTotalStart)

            If oTrans IsNot Nothing Then
                oCmd.Transaction = oTrans
                oCmd.Connection = oTrans.Connection
            Else
                If Not bDoNotUseTransaction Then
                    '--- NOTE: 99% of ALL procs we will actually want to use transactions.
                    ' However, stored procedures that call the ErrorCode_SEL procedure
                    ' AND are merely READ operations (no updates at all) should use the
                    '    bDoNotUseTransaction paramter and pass in a TRUE value.  This is
                    ' because a READ operation (even a "dirty read") FROM WITHIN A TRANSACTION
                    ' get placed in the TempDB causing problems.  So read procedures set the
                    ' TRANSACTION ISOLATION LEVEL to READ UNCOMMITTED and call this function with the
                    '    TRUE value for this parameter, so not UNCOMITTED READS get logged.
                    QueryPerformanceCounter(lStart)
                    oTrans = GetTransaction(System.Data.IsolationLevel.ReadUncommitted)
                    QueryPerformanceCounter(lEnd)
                    QueryPerformanceFrequency(l)
                    sTrace = "DAC.RunSPDSTrace::Time to create transaction: " & ((lEnd - lStart) / l).ToString & " seconds."
                    QueryPerformanceCounter(lStart)
                    oCmd.Transaction = oTrans
                    oCmd.Connection = oTrans.Connection
                    bStartedTrans = True
                Else
                    ' Don't use a transaction at all. 
                    QueryPerformanceCounter(lStart)
                    oCmd.Connection = _oConn
                End If

                openConn()

                QueryPerformanceCounter(lEnd)
                QueryPerformanceFrequency(l)
                sTrace &= ControlChars.CrLf & "DAC.RunSPDSTrace::Time to set command up to use transaction: " & ((lEnd - lStart) / l).ToString & " seconds."
            End If

            ' Set the select command, fill the dataset with the results from the 
            ' stored proc. Close the connection.
            With oAdapter
                .SelectCommand = oCmd
                QueryPerformanceCounter(lStart)
                .Fill(oDS)
                ' this code sets the columns to ColumnMapping = Attribute
                SetColumnMappingToAttributeBased(oDS)
                QueryPerformanceCounter(lEnd)
                QueryPerformanceFrequency(l)
                sTrace &= ControlChars.CrLf & "DAC.RunSPDSTrace::Time to call proc and fill dataset: " & ((lEnd - lStart) / l).ToString

                If oTrans Is Nothing Then
                    closeConn()
                End If
                .Dispose()
            End With

            ' Get the RETURN_VALUE
            nReturnCode = CInt(oCmd.Parameters("RETURN_VALUE").Value)
            If nReturnCode <> 0 Then
                sError = resolveErrorCode(nReturnCode, oTrans)
                Throw New ApplicationException(sError)
            End If
            If bStartedTrans Then
                QueryPerformanceCounter(lStart)
                oTrans.Commit()
                QueryPerformanceCounter(lEnd)
                QueryPerformanceFrequency(l)
                sTrace &= ControlChars.CrLf & "DAC.RunSPDSTrace::Time to commit transaction: " & ((lEnd - lStart) / l).ToString
                oTrans.Dispose()
                oTrans = Nothing
            End If

            Return oDS
        Catch ex As Exception
            If bStartedTrans AndAlso oTrans IsNot Nothing Then
                QueryPerformanceCounter(lStart)
                oTrans.Rollback()
                QueryPerformanceCounter(lEnd)
                QueryPerformanceFrequency(l)
                sTrace &= ControlChars.CrLf & "DAC.RunSPDSTrace::Time to rollback transaction: " & ((lEnd - lStart) / l).ToString
                oTrans.Dispose()
                oTrans = Nothing
            End If
            Throw ex
        Finally
            oCmd.Connection = Nothing
            If oTrans Is Nothing Then
                closeConn()
            End If
            QueryPerformanceCounter(lNow)
            QueryPerformanceFrequency(l)
            sTrace &= ControlChars.CrLf & "DAC.RunSPDSTrace::Total time to run: " & ((lNow - lTotalStart) / l).ToString
        End Try
    End Function

    Protected Overridable Function RunSPDT(ByRef oCmd As SqlCommand, Optional ByRef oTrans As SqlTransaction = Nothing, _
        Optional ByVal RemoveFromDefaultDataSet As Boolean = False, _
        Optional ByVal bDoNotUseTransaction As Boolean = False) As DataTable
        Dim dt As DataTable
        ' Get the data returned from runSPDS
        dt = runSPDS(oCmd, oTrans, bDoNotUseTransaction).Tables(0)


        If RemoveFromDefaultDataSet Then
            If dt.DataSet IsNot Nothing Then
                dt.DataSet.Tables.Remove(dt)
            End If
        End If

        ' Return the data table
        Return dt
    End Function

    Protected Overridable Function runSPRepDS(ByRef oCmd As SqlCommand, ByRef oDS As Object, ByVal sSchema As String, _
        Optional ByRef oTrans As SqlTransaction = Nothing, Optional ByVal bDoNotUseTransaction As Boolean = False) As DataSet
        Dim oAdapter As New SqlDataAdapter
        Dim bStartedTrans As Boolean

        ' set up a default error message
        Dim sError As String = ""

        ' set up a default error return value
        Dim nReturnCode As Integer = 0

        ' Indicates whether this function started the transaction (will check this in catch to see if I need to roll it back)
        bStartedTrans = False

        Try
            If oTrans IsNot Nothing Then
                oCmd.Transaction = oTrans
                oCmd.Connection = oTrans.Connection
            Else
                If bDoNotUseTransaction Then
                    '--- NOTE: 99% of ALL procs we will actually want to use transactions.
                    ' However, stored procedures that call the ErrorCode_SEL procedure
                    ' AND are merely READ operations (no updates at all) should use the
                    '    bDoNotUseTransaction paramter and pass in a TRUE value.  This is
                    ' because a READ operation (even a "dirty read") FROM WITHIN A TRANSACTION
                    ' get placed in the TempDB causing problems.  So read procedures set the
                    ' TRANSACTION ISOLATION LEVEL to READ UNCOMMITTED and call this function with the
                    '    TRUE value for this parameter, so not UNCOMITTED READS get logged.
                    ' don't use a transaction
                    oCmd.Connection = _oConn
                Else
                    oTrans = GetTransaction(System.Data.IsolationLevel.ReadUncommitted)

                    oCmd.Transaction = oTrans
                    oCmd.Connection = oTrans.Connection
                    bStartedTrans = True
                End If
                openConn()
            End If

            With oAdapter
                .SelectCommand = oCmd
                .Fill(CType(oDS, DataSet), sSchema)

                .Dispose()
            End With

            ' Get the RETURN_VALUE
            nReturnCode = CInt(oCmd.Parameters("RETURN_VALUE").Value)
            If nReturnCode <> 0 Then
                sError = resolveErrorCode(nReturnCode, oTrans)
                Throw New ApplicationException(sError)
            End If
            If bStartedTrans Then
                oTrans.Commit()
                oTrans.Dispose()
                oTrans = Nothing
            End If

            Return CType(oDS, DataSet)
        Catch ex As Exception
            If bStartedTrans Then
                If oTrans IsNot Nothing Then
                    oTrans.Rollback()
                    oTrans.Dispose()
                    oTrans = Nothing
                End If
            End If
            Throw ex
        Finally
            If oTrans Is Nothing Then
                closeConn()
            End If

            oCmd.Connection = Nothing
        End Try
    End Function

    Protected Overridable Sub runSP(ByRef oCmd As SqlCommand, Optional ByRef oTrans As SqlTransaction = Nothing, Optional ByVal bDoNotUseTransaction As Boolean = False)
        Dim oCommand As SqlCommand
        Dim bStartedTrans As Boolean
        ' set up a default error message
        Dim sError As String = ""
        ' set up a default error return value
        Dim nReturnCode As Integer = 0

        ' Indicates whether this function started the transaction (will check this in catch to see if I need to roll it back)
        bStartedTrans = False

        Try
            oCommand = oCmd
            If oTrans IsNot Nothing Then
                oCommand.Transaction = oTrans
                oCommand.Connection = oTrans.Connection
            Else
                If bDoNotUseTransaction Then
                    '--- NOTE: 99% of ALL procs we will actually want to use transactions.
                    ' However, stored procedures that call the ErrorCode_SEL procedure
                    ' AND are merely READ operations (no updates at all) should use the
                    '    bDoNotUseTransaction paramter and pass in a TRUE value.  This is
                    ' because a READ operation (even a "dirty read") FROM WITHIN A TRANSACTION
                    ' get placed in the TempDB causing problems.  So read procedures set the
                    ' TRANSACTION ISOLATION LEVEL to READ UNCOMMITTED and call this function with the
                    '    TRUE value for this parameter, so not UNCOMITTED READS get logged.
                    ' don't use a transaction
                    oCommand.Connection = _oConn
                Else
                    oTrans = GetTransaction(System.Data.IsolationLevel.ReadUncommitted)

                    oCmd.Transaction = oTrans
                    oCmd.Connection = oTrans.Connection
                    bStartedTrans = True
                End If
                openConn()
            End If

            '--- Execute the command.
            oCommand.ExecuteNonQuery()
            '--- Cleanup
            oCommand = Nothing

            '--- Get the RETURN_VALUE
            nReturnCode = CInt(oCmd.Parameters("RETURN_VALUE").Value)
            If nReturnCode <> 0 Then
                ' resolve the return code to a specific nReturnCode
                sError = resolveErrorCode(nReturnCode, oTrans)
                Throw New ApplicationException(sError)
            End If
            If bStartedTrans Then
                oTrans.Commit()
                oTrans.Dispose()
                oTrans = Nothing
            End If

        Catch e As Exception
            If bStartedTrans Then
                If oTrans IsNot Nothing Then
                    oTrans.Rollback()
                    oTrans.Dispose()
                    oTrans = Nothing
                End If
            End If
            Throw e
        Finally
            oCmd.Connection = Nothing
            If oTrans Is Nothing Then
                closeConn()
            End If
        End Try
    End Sub

    Function encrypt(ByVal Message As String) As String

        Select Case _EncrpytionLevel
            Case 1
                Return (Encrypt_1(Message))
            Case 2
                Return Encrypt_2(Message)
        End Select

    End Function

    ' Encryption process level 1:
    '	- Reverse the string
    '	- Produce a 2 digit random number; store the base
    '	  number (the random number) and begin the token 
    '	  string with the base number (divided by 2 since the base
    '	  number must be a two digit number)
    '	- Convert each character to its ASCII equivalent 
    '	  and subtract the base number from the code; then add
    '	  that number to the token string; increment the base number
    Private Function Encrypt_1(ByVal Message As String) As String
        Dim base As Integer
        Dim sOrig As String
        Dim sResult As String = ""      ' results string
        Dim sNext As String
        Dim i As Int32

        Randomize()

        ' Create a random encryption base
        Try
            Message = ReverseString(Message)
            sOrig = Message

            base = CInt(Int(Rnd() * 75) + 25)
            If (base < 0) Then
                sNext = CStr(base)
                sNext = Right(sNext, Len(sNext) - 1)
                base = CInt(sNext)
            End If

            base = CInt(base / 2)
            sResult = CStr(base) & ";"

            For i = 1 To Len(sOrig)
                sResult = sResult & CStr(Asc(Left(sOrig, i)) - base) & ";"
                base = base + 1
                sOrig = Right(sOrig, Len(sOrig) - 1)
            Next


        Catch ex As Exception
            Throw ex
        End Try
        Return (sResult)
    End Function

    Private Function Encrypt_2(ByVal Message As String) As String
        Dim base As Integer
        Dim num As Integer
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim nMod As Integer
        Dim nSkipper As Integer

        Dim sTemp As String = ""
        ' This is the array used to tokenize the string.
        ' Needed to change this string over to an array of strings since the that the 1 level
        '   encryption used a ; to seperate each character and that character's ASCII equivalent.
        '   The use of the ; screws everything up.
        Dim sList() As String
        Dim sResult As String = ""      ' results string

        Randomize()

        num = 0
        nSkipper = 0

        i = 0
        j = 0
        k = 0
        nMod = 0
        ' begin modifications to improve encryption of complex strings
        If Message.Length > 981 Then
            Throw New ApplicationException("Text to encrypt cannot exceed 981 characters")
        End If
        Try
            Message = ReverseString(Message)

            ' create the random base number
            base = CInt(Int(Rnd() * 75) + 25)

            ' ensure the base number is always positive
            Debug.Assert(base > 0, "basea is less than 0, this shouldn't happen!")

            ' divide the base number by 2
            base = CInt(base / 2)

            ' Take the base character and subtract one from the other to obtain the 
            '   token that will be used to modify which characters are saved or skipped.
            '   I'm placing this token at the beginning of the token generation
            sResult = CStr(CreateToken(CInt(CStr(base).Substring(0, 1)))) & CStr(CreateToken(CInt(CStr(base).Substring(1, 1))))
            nMod = Math.Abs((CInt(CStr(base).Substring(0, 1)) - CInt(CStr(base).Substring(1, 1))))

            '   Verify the nMod value so that we don't to a mod 0 or 1
            If nMod <= 1 Then
                nMod = 2
            End If

            'NOTE: The message is now broken into a sub string of characters.
            sList = TokenizeString(Message, 1)
            j = sList.Length - 1

            ' Create a new for loop to create a token based upon the positioning in the array,
            '   need to verify that it is either an odd/even location in the array and manipulate
            '   the token that gets placed in the result string
            For i = 0 To j
                ' Verify that the loop is either in the odd / even location in the array list
                ' and manipulate the decision to use the current character/token or not
                If (i Mod nMod) = 0 Then
                    ' Did not skip the current token, therefore, place a random token
                    '   in the string at this location, but not for the base index of 0
                    sResult &= (CStr(CreateRandomToken(10000, 99999)))
                End If
                num = Asc(sList(i)) - base
                sResult &= (CStr(CreateToken(num)))
                base = base + 1
            Next

        Catch ex As Exception
            Throw ex
        End Try
        Return (sResult)
    End Function

    Private Function CreateRandomToken(ByVal nLow As Int32, ByVal nHigh As Int32) As Int32
        ' initialized the random class to ensure we get different random
        Dim x As Integer
        Randomize()
        x = CInt(Int((nHigh - nLow + 1) * Rnd() + nLow))
        Return x
    End Function

    ' creates the token for the character being passed in
    '   ensures that if the character is negative, the token will be odd and
    '   if the character is positive, the ttoken will be even
    Private Function CreateToken(ByVal nChar As Int32) As Int32
        Dim sToken As String = ""
        Dim num As Integer = 0
        Dim nRet As Integer = 0
        Try
            'Get a random number to pad a number -- needed to modify to ensure the first positive number
            '   returned is odd.
            num = CInt(Int(Rnd() * 9) + 1)

            If nChar < 0 Then
                ' Making sure that if the character is a negative number, the token is odd.
                If (num Mod 2) = 0 Then
                    num = num + 1
                End If
            Else
                If (num Mod 2) <> 0 Then
                    If num = 9 Then
                        num = 2
                    Else
                        num = num + 1
                    End If

                End If
            End If
            sToken = CStr(num)
            nChar = Math.Abs(nChar)

            ' A three digit numbers
            If nChar >= 100 AndAlso nChar <= 999 Then
                sToken &= (CStr(getSingleDigitRandomEvenNumber(2, 8)) & CStr(nChar))
            ElseIf nChar >= 10 AndAlso nChar <= 99 Then
                sToken &= (CStr(getSingleDigitRandomOddNumber(1, 9)) & CStr(getSingleDigitRandomEvenNumber(2, 8)) & CStr(nChar))
            ElseIf nChar >= 0 AndAlso nChar <= 9 Then
                sToken &= (CStr(getSingleDigitRandomOddNumber(1, 9)) & CStr(getSingleDigitRandomOddNumber(1, 9)) & CStr(getSingleDigitRandomEvenNumber(2, 8)) & CStr(nChar))
            End If
        Catch ex As Exception
            Throw ex
        End Try
        Return (CInt(sToken))
    End Function

    ' return an odd number (mod n = 1) to ensure the first number added to the token string is positive
    Private Function getSingleDigitRandomOddNumber(Optional ByVal nLow As Int32 = 1, Optional ByVal nHigh As Int32 = 9) As Int32
        Dim nNum As Int32 = 0
        ' Make sure we are getting random numbers back.
        Randomize()
        nNum = CInt(Int((nHigh - nLow + 1) * Rnd() + nLow))
        ' Adjust code to ensure we get an odd number
        If ((nNum Mod 2) = 0) Then
            nNum = nNum + 1
        End If
        Return (nNum)
    End Function
    ' return an even number (mod n = 0) 
    Private Function getSingleDigitRandomEvenNumber(Optional ByVal nLow As Int32 = 2, Optional ByVal nHigh As Int32 = 8) As Int32
        Dim nNum As Int32 = 0
        ' Make sure we are getting random numbers back.
        Randomize()
        nNum = CInt(Int((nHigh - nLow + 1) * Rnd() + nLow))

        ' Adjust code to ensure we get an even number
        If ((nNum Mod 2) <> 0) Then
            nNum = nNum + 1
        End If
        Return (nNum)
    End Function

    Function decrypt(ByVal sPlainText As String) As String
        Select Case _EncrpytionLevel
            Case 1
                Return (Decrypt_1(sPlainText))
            Case 2
                Return (Decrypt_2(sPlainText))
        End Select
    End Function

    ' Decryption process level 1:
    ' 	- Read the first two digits to yield the base number 
    '	- For each character in the token string convert 
    '	  the two digit number into an ASCII code and add 
    '	  the base number; then convert the ASCII code to 
    '	  the appropriate character and increment the base number
    '	- Reverse the returning string
    Public Function Decrypt_1(ByVal sPlainText As String) As String
        Dim base As Integer
        Dim sReturn As String = ""
        Dim sCurToken As String = ""

        Try
            ' Get the base number
            While Not (Left(sPlainText, 1) = ";")
                sCurToken = sCurToken & Left(sPlainText, 1)
                sPlainText = Right(sPlainText, Len(sPlainText) - 1)
            End While
            base = CInt(sCurToken)

            sCurToken = ""
            sPlainText = Right(sPlainText, Len(sPlainText) - 1)
            While sPlainText <> ""
                While Not (Left(sPlainText, 1) = ";")
                    sCurToken = sCurToken & Left(sPlainText, 1)
                    sPlainText = Right(sPlainText, Len(sPlainText) - 1)
                End While

                sReturn = sReturn & Chr(CInt(CLng(sCurToken) + base))
                sPlainText = Right(sPlainText, Len(sPlainText) - 1)
                sCurToken = ""
                base = base + 1
            End While

            sReturn = ReverseString(sReturn)
        Catch ex As Exception
            Throw ex
        End Try

        Return (sReturn)
    End Function

    Public Function Decrypt_2(ByVal sPlainText As String) As String
        Dim base As Integer
        Dim i As Integer
        Dim j As Integer
        Dim nNum As Integer
        Dim nBase As Integer
        Dim sReturn As String = ""
        Dim sList() As String
        Dim nMod As Integer
        Try
            ' begin modifications to improve encryption of complex strings
            sList = TokenizeString(sPlainText, 5)

            j = sList.Length - 1
            i = 0
            nNum = ParseToken(sList(0))
            nBase = ParseToken(sList(1))
            base = CInt(CStr(nNum) & CStr(nBase))
            nMod = Math.Abs((nNum - nBase))
            If (nMod <= 1) Then
                nMod = 2
            End If

            ' bump the mod up by one, allows the first location to be used for processing
            nMod = nMod + 1
            Try
                ' Get the rest of the string until the end is reached
                ' Must start with the 3rd charater in the token array
                For i = 2 To j
                    ' determine if this is a real character
                    If (i - 2) Mod nMod <> 0 Then
                        ' add the parse token with the base number to create the character
                        sReturn &= Chr(ParseToken(sList(i)) + base)
                        ' bump the base # by one so that we can regenerate the next character
                        base = base + 1
                    End If
                Next

                ' reverse the string before sending it back
                sReturn = ReverseString(sReturn)
            Catch ex As Exception
                Throw ex
            End Try
        Catch ex As Exception
            Throw ex
        End Try

        Return (sReturn)
    End Function

    Private Function TokenizeString(ByVal sText As String, ByVal nTokenLength As Int32) As String()
        Dim i As Int32
        Dim j As Int32
        Dim sReturn() As String

        If sText.Length Mod nTokenLength <> 0 Then
            Throw New ApplicationException("Text cannot be broken down into tokens of equal length.")
        End If

        Try
            i = 0
            ' Have to make sure to cast as double to avoid errors
            j = CInt(CDbl(sText.Length / nTokenLength) - 1)

            ReDim sReturn(j)
            For i = 0 To j
                sReturn(i) = sText.Substring(i * nTokenLength, nTokenLength)
            Next
            Return sReturn

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ' Rules:
    '	- If the first number is even then the token is positive
    '	- If the first number is odd, then the token is negative
    '	- If the second number is even, then final digit is the last two numbers 
    '	- If the second number is odd and third number is even, then the second
    '	  digit is the final number
    '	- else the final digit is the second
    Private Function ParseToken(ByVal sToken As String) As Int32
        Dim sSign As String = ""

        Try
            If IsNumeric(sToken) = False Then
                Throw New ApplicationException("Token is not numeric, cannot parse.")
            End If

            ' This is the odd number check for the first digit
            If CDbl(sToken.Substring(0, 1)) Mod 2 = 0 Then
                sSign = ""
            Else
                sSign = "-"
            End If
            ' This is the odd number check for the second digit
            If CDbl(sToken.Substring(1, 1)) Mod 2 = 0 Then
                Return (CInt(sSign & sToken.Substring(2, 3)))
            ElseIf CDbl(sToken.Substring(2, 1)) Mod 2 = 0 Then
                Return (CInt(sSign & sToken.Substring(3, 2)))
            Else
                Return (CInt(sSign & sToken.Substring(4, 1)))
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function ReverseString(ByVal sText As String) As String
        Dim sReturn As String = ""
        Dim i As Integer

        Try
            For i = 1 To sText.Length
                sReturn = sReturn & Left((Right(sText, i)), 1)
            Next
        Catch ex As Exception
            Throw ex
        End Try
        Return (sReturn)
    End Function

    Private Function resolveErrorCode(ByVal nError As Int32, _
        Optional ByRef oTrans As SqlTransaction = Nothing) As String

        Dim oCmd As SqlCommand
        Dim sDesc As String = ""
        oCmd = getRoeCommand()

        Try
            With oCmd
                ' run this portion of the proc using transactions
                If oTrans IsNot Nothing Then
                    oCmd.Transaction = oTrans
                    oCmd.Connection = oTrans.Connection
                Else
                    oCmd.Connection = _oConn
                    openConn()
                End If
                .CommandText = "ErrorCode_sel"
                .Parameters.Add(New SqlParameter("@ErrorNmbr", SqlDbType.Int, 4, ParameterDirection.Input, False, 0, 0, "", DataRowVersion.Current, nError))
                .Parameters.Add(New SqlParameter("@ErrorDesc", SqlDbType.VarChar, 255, ParameterDirection.Output, True _
                    , 0, 0, "", DataRowVersion.Current, ""))

                .ExecuteNonQuery()

                If oTrans Is Nothing Then
                    closeConn()
                End If


                sDesc = CStr(.Parameters("@ErrorDesc").Value)

                .Connection = Nothing
            End With

            ' This should be the only place where the oCmd object gets disposed.
            oCmd.Dispose()
            oCmd = Nothing

            Return sDesc
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Sub SetColumnMappingToAttributeBased(ByRef ods As DataSet)
        Dim dtTable As DataTable
        Dim dcCol As DataColumn
        ' this code sets the columns to ColumnMapping = Attribute
        For Each dtTable In ods.Tables
            For Each dcCol In dtTable.Columns
                dcCol.ColumnMapping = MappingType.Attribute
            Next
        Next
        ods.AcceptChanges()
    End Sub

End Class
