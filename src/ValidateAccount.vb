' Validates a general-ledger account class for a district and year and reports the outcome through
' shared read-only properties, since the function's return value is always an empty string.
' strValidateAccount checks the district and year against GLDSYS and formats the entry through an
' account-editing control that SetupAcct configures. It then checks the length and calls
' ValidateAccountClass. That call sends command "18"/"02" over the shared socket proxy and pumps
' DoEvents until ProcessCheckAccount or HandleTimeout clears _IsProcessing. The handlers pass
' results back only through shared fields, so one validation must finish before another starts,
' and each call overwrites the previous results.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNet.TELTANORNetBase

Public Class ValidateAccount
#Region "Declarations"
    ''' <summary>
    ''' Set True by ProcessCheckAccount only when the reply's status is 0, and reset to False before
    ''' each server request.
    ''' </summary>
    Private Shared _booValidAcctClass As Boolean = False

    ''' <summary>
    ''' Wait flag for ValidateAccountClass's loop, which cannot exit until a handler sets this to
    ''' False.
    ''' </summary>
    Private Shared _IsProcessing As Boolean
    ''' <summary>
    ''' True once ProcessCheckAccount has run and False after HandleTimeout, which
    ''' strValidateAccount reports as a server time-out.
    ''' </summary>
    Private Shared _ServerResponse As Boolean

    ''' <summary>
    ''' Parsed from the server reply: intAcctStat holds the status code and intFieldErr the index of
    ''' the failing field used in the -4 and -5 messages.
    ''' </summary>
    Private Shared intFieldErr, intAcctStat As Integer
    Private Shared strRetAcct As String
#End Region

    Private Sub New()
        ' This prevents any instance from being created. Contains only Shared functions.
    End Sub

#Region "Public Properties for the Account Lookup"
    ''' <summary>
    ''' The overall result, reset to True at the start of each call and cleared by whichever check
    ''' fails first.
    ''' </summary>
    Private Shared _ValidAccount As Boolean = False
    Public Shared ReadOnly Property ValidAccount() As Boolean
        Get
            Return _ValidAccount
        End Get
    End Property

    ''' <summary>
    ''' Empty after a successful validation, otherwise the message from the first failing check.
    ''' </summary>
    Private Shared _ErrorMessage As String = Nothing
    Public Shared ReadOnly Property ErrorMessage() As String
        Get
            Return _ErrorMessage
        End Get
    End Property

    Private Shared _AcctDist As String = Nothing
    Public Shared ReadOnly Property AcctDist() As String
        Get
            Return _AcctDist
        End Get
    End Property

    Private Shared _AcctYear As String = Nothing
    Public Shared ReadOnly Property AcctYear() As String
        Get
            Return _AcctYear
        End Get
    End Property

    Private Shared _AcctClass As String = Nothing
    Public Shared ReadOnly Property AcctClass() As String
        Get
            Return _AcctClass
        End Get
    End Property

    Private Shared _FormattedAccount As String = Nothing
    Public Shared ReadOnly Property FormattedAccount() As String
        Get
            Return _FormattedAccount
        End Get
    End Property

    Private Shared _NoFormattingAcct As String = Nothing
    Public Shared ReadOnly Property NoFormattingAcct() As String
        Get
            Return _NoFormattingAcct
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Callers read ValidAccount, ErrorMessage and the formatted account properties rather than the
    ''' return value. District "5" and year "9" are padded to "05" and "09". PseudoMode skips the
    ''' length check and sends option "02" instead of "01".
    ''' </summary>
    Friend Shared Function strValidateAccount(strCurDist As String, strCurYear As String, AcctClass As String, Optional PseudoMode As Boolean = False) As String
        Dim District As TELTANORSystem.Databases.GLDSYS.DISTRICT = Nothing
        Dim DistrictRslt As TELTANORSystem.Databases.GLDSYS.DISTRICT?

        Dim isValidDistrict As Boolean = False
        ' Created only to reuse its field mask: FormattedText keeps the delimiters and ClipText
        ' drops them.
        Dim HoldAcct As New TELTANORSystem.GUI.Controls.TELTANORAccountClassEditingControl

        ' Every output is reset here so that values from an earlier call never survive a new one.
        _ValidAccount = True '-- Assume valid account to start.
        _ErrorMessage = ""
        _AcctDist = strCurDist.PadLeft(2, "0"c)
        _AcctYear = strCurYear.PadLeft(2, "0"c)
        _AcctClass = AcctClass
        _FormattedAccount = ""
        _NoFormattingAcct = ""

        DistrictRslt = modGlobal.GetGLDSYSDistrictObject(_AcctDist, _AcctYear)
        ' Reading .Value requires the lookup to return a value, because an empty Nullable throws
        ' InvalidOperationException.
        District = DistrictRslt.Value

        '-- Make sure this District and year exist in GLDSYS.
        If (District.No = _AcctDist) AndAlso (modGlobal.getFullYear(District.YrNo) = modGlobal.getFullYear(_AcctYear)) Then
            isValidDistrict = True
        End If

        '-- Hold on for a sec.. Verify that we're even dealing with a valid District and year here.
        If Not isValidDistrict Then
            _ValidAccount = False
            _ErrorMessage = "Account not on file: District Year error has occured."
            Return ""
        Else
            '-- Just to keep the Editing control happy, set the number of fields.
            SetupAcct(HoldAcct, District)
            ' Assigning Text makes the control apply the mask that SetupAcct built, filling
            ' FormattedText and ClipText.
            HoldAcct.Text = AcctClass '-- Yep, Set the combobox just like a user would have.
            _FormattedAccount = HoldAcct.FormattedText
            _NoFormattingAcct = HoldAcct.ClipText
            '-- Do a field length check here
            If PseudoMode Then
                'do nothing (can't determine length)
            ElseIf Len(_NoFormattingAcct) <> District.AcctclassLen Then
                _ValidAccount = False
                _ErrorMessage = "Account Class does not contain " & District.AcctclassLen.ToString & " characters."
                Return ""
            End If

            '-- Make sure there is an account class to validate.
            If _NoFormattingAcct.Trim <> "" Then

                '-- Reset flag
                _booValidAcctClass = False

                '-- Go validate on the server...
                ValidateAccountClass(_AcctDist & _AcctYear & _NoFormattingAcct, PseudoMode)

                ' The request string is district + year + ClipText, for example "05" + "09" + the
                ' account digits.
                If _ServerResponse Then
                    If _booValidAcctClass = False Then
                        ' The negative codes come from the reply body. A header status of 4 is
                        ' stored as 4 and lands in Case Else.
                        Select Case intAcctStat
                            Case -1 '-- Account not on file
                                _ValidAccount = False
                                _ErrorMessage = "Account not on file."
                                Return ""
                            Case -2 '-- Account not open
                                _ValidAccount = False
                                _ErrorMessage = "Account not open."
                                Return ""
                            Case -3 '-- No pseudo-code defined
                                _ValidAccount = False
                                _ErrorMessage = "Pseudo-code not defined."
                                Return ""
                            Case -4 '-- No such field
                                Dim strtemp As String = Nothing
                                Try
                                    ' Select() returns every row and intFieldErr is used as a
                                    ' zero-based row index. Any failure leaves strtemp as Nothing
                                    ' and falls through to the district's field ids.
                                    strtemp = modGlobal._dtM_Field_Master.Select()(intFieldErr)("FieldName").ToString
                                Catch ex As Exception

                                End Try
                                ' In VB, comparing with Nothing is also true for an empty string,
                                ' so a blank field name triggers the fallback too.
                                If strtemp = Nothing Then
                                    ' The fallback treats intFieldErr as one-based, so a field
                                    ' index of 3 reads AcFieldId(2).
                                    strtemp = District.AcFieldId(intFieldErr - 1).ToString
                                End If
                                _ValidAccount = False
                                _ErrorMessage = "Account not on file: No such " & Trim(strtemp) & " on file."
                                Return ""
                            Case -5 '-- Field not mapped
                                Dim strtemp As String = Nothing
                                Try
                                    strtemp = modGlobal._dtM_Field_Master.Select()(intFieldErr)("FieldName").ToString
                                Catch ex As Exception

                                End Try
                                If strtemp = Nothing Then
                                    strtemp = District.AcFieldId(intFieldErr - 1).ToString
                                End If
                                _ValidAccount = False
                                _ErrorMessage = "Account not on file;" & Trim(strtemp) & " not mapped."
                                Return ""
                            Case -6   '-- Error getting ACCOUNT dataset
                                _ValidAccount = False
                                _ErrorMessage = "Error getting ACCOUNT dataset."
                                Return ""
                            Case Else '-- Unexpected error (shouldn't get here).
                                _ValidAccount = False
                                _ErrorMessage = "An unexpected error has occured while validating account.  Err : " & intAcctStat & "."
                                Return ""
                        End Select
                    End If
                Else
                    _ValidAccount = False
                    _ErrorMessage = "Server Timed Out - Unable to Validate Account Class."
                    Return ""
                End If
            Else
                _ValidAccount = False
                _ErrorMessage = "Account Class is blank."
                Return ""
            End If
        End If

        ' Reached only when the server confirmed the class, with _ValidAccount still True.
        Return ""
    End Function

    ''' <summary>
    ''' Configures the control's mask from the district: per-field length, delimiter and numeric
    ''' flag, with every position preset to '?'.
    ''' </summary>
    Private Shared Sub SetupAcct(theCombo As TELTANORSystem.GUI.Controls.TELTANORAccountClass, holdDist As TELTANORSystem.Databases.GLDSYS.DISTRICT)
        Dim intIdx As Integer
        Dim strTmp As String

        theCombo.AllowQuestionMark = True
        theCombo.AllowLookUp = False
        theCombo.AllowDropList = False

        '-- Set up AcctFld object
        theCombo.ClearAcctInfo()
        theCombo.FldCount = holdDist.AcNoFields ' set fld count
        ' The bound is inclusive, so AcNoFields of 4 sets indices 0 through 4.
        For intIdx = 0 To holdDist.AcNoFields
            With theCombo
                .FldLen(intIdx) = holdDist.AcFieldLen(intIdx) ' set fld len
                .FldDelimiter(intIdx) = holdDist.AcFieldDelim(intIdx) ' set fld delim
                '-- Default all fields to ?
                .FldDefaultFillChar(intIdx) = "?"
                ' The type test is case-insensitive, and any code other than "A" makes the field
                ' numeric.
                If UCase(holdDist.AcFieldType(intIdx)) = "A" Then
                    .FldNumeric(intIdx) = False
                Else
                    .FldNumeric(intIdx) = True
                End If
            End With
        Next

        '-- Start with all ?, now set the account to its default value.....
        strTmp = ""
        ' For an AcctclassLen of 12, this yields twelve '?' characters as the preset.
        strTmp = strTmp.PadRight(holdDist.AcctclassLen, "?")
        theCombo.FldPresetAllFields = strTmp

        '-- Tell the Acct Edit control that we are ready to begin.
        theCombo.Setup()

    End Sub

    ''' <summary>
    ''' Blocks the caller until a reply or time-out, and the returned array is always Nothing.
    ''' Handlers are attached before sending so that a fast reply is not missed, then detached after
    ''' the wait.
    ''' </summary>
    Protected Friend Shared Function ValidateAccountClass(ByVal strMessage As String, ByVal PseudoMode As Boolean) As String()
        Dim Info As String()
        Dim strOK As String
        Info = Nothing

        ' Caching is turned off and old records are cleared so that the reply reflects this
        ' request only.
        EntryPoint._SCB.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        EntryPoint._SCB.ResetRecords()

        AddHandler EntryPoint._SCB.NotifyProcessCommand, AddressOf ProcessCheckAccount
        AddHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout
        If PseudoMode Then
            strOK = "02"
        Else
            strOK = "01"
        End If
        EntryPoint._MySocketProxy.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("GLD", "GLD", "GENERAL")


        ' Command "18" with option "02" matches the only case that ProcessCheckAccount handles.
        Dim MessageBoxCommandInfo As TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo( _
         EntryPoint._MySocketProxy.TaskInfo,
         "18", "02", strOK, "Y", strMessage)

        ' The flags are set before SendCommand so that a reply arriving during the send is not
        ' overwritten.
        _IsProcessing = True
        _ServerResponse = False
        With EntryPoint._MySocketProxy
            .CommandInfo = MessageBoxCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        ' DoEvents keeps the UI responsive while waiting, which also lets other events run and
        ' re-enter this class.
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While

        Try
            RemoveHandler EntryPoint._SCB.NotifyProcessCommand, AddressOf ProcessCheckAccount
        Catch
        End Try

        Try
            RemoveHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch
        End Try
        Return Info
    End Function

    ''' <summary>
    ''' Expected reply layout: characters 1–9 hold the field index, 10–20 the status, and up to 46
    ''' characters from 21 the returned account. Only command "18" with option "02" clears
    ''' _IsProcessing.
    ''' </summary>
    Private Shared Sub ProcessCheckAccount(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Dim RecSize, NumRecs As Integer
        RecSize = CInt(MH.strRec_Size)
        NumRecs = CInt(MH.strNum_Recs)

        Select Case MH.strCmd

            Case "18"
                Select Case MH.strOption

                    Case "02" ' validate account class
                        _IsProcessing = True
                        ' A header status of 4 skips parsing the body and records 4 as the account
                        ' status.
                        If CLng(MH.strStatus) = 4 Then
                            intAcctStat = CInt(MH.strStatus)
                            _booValidAcctClass = False
                        Else
                            intFieldErr = CInt(Left(strInfo, 9))
                            intAcctStat = CInt(Mid(strInfo, 10, 11))
                            strRetAcct = Mid(strInfo, 21, 46)
                            ' A zero status means the class is valid, and any other value is
                            ' interpreted by strValidateAccount's Select Case.
                            If intAcctStat = 0 Then
                                _booValidAcctClass = True
                            Else
                                '-- Else, flag as invalid.
                                _booValidAcctClass = False
                            End If
                        End If
                        _IsProcessing = False
                End Select
        End Select
        ' Set for any command received, not only "18"/"02".
        _ServerResponse = True
    End Sub

    ''' <summary>
    ''' Ends the wait loop by clearing _IsProcessing with _ServerResponse False, which
    ''' strValidateAccount reports as a time-out.
    ''' </summary>
    Private Shared Sub HandleTimeout(ByVal sender As Object)
        '-- remove callback handlers
        Try
            RemoveHandler EntryPoint._SCB.NotifyReceiveComplete, AddressOf ProcessCheckAccount
        Catch
        End Try

        Try
            RemoveHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch
        End Try
        _ServerResponse = False
        _IsProcessing = False

    End Sub
End Class
