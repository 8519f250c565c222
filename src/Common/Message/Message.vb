' Shows a message box whose text is looked up by message ID in the assembly's Message resource.
' ShowMessage calls GetMsgFromResource, which fills in the text and button code by reference and
' returns False on any failure; ShowMessage then falls back to the default ID and text. The first
' letter of the ID selects the icon, and a Q prefix also selects OK/Cancel. Option Compare Text
' makes these letter checks case-insensitive, so "q001" behaves like "Q001".
Option Compare Text

Imports System.Reflection
Imports System.Resources

Namespace Common.Message
''' <summary>
''' メッセージ
''' </summary>
Public Module Message

    #Region "定数"
    '未定義メッセージID
    Private Const CSTR_DEFAULT_MSGID As String = "E000"
    Private Const CSTR_DEFAULT_BTNTYP As String = "1"
    '未定義メッセージ
    Private Const CSTR_DEFAULT_MSG As String = "指定されたＩＤに対するメッセージが存在しません。"

    ''' <summary>
    ''' A tilde in the resource text marks a line break and is replaced by CRLF.
    ''' </summary>
    Private Const CSTR_RETURN As String = "~"
    #End Region

    #Region "メッセージ表示"
    ''' <summary>
    ''' Returns the MessageBox result as an Integer. The values in ChangeString are passed on to
    ''' fill placeholders in the message text.
    ''' </summary>
    Public Function ShowMessage(ByVal MessageID As String _
                            , ByVal ParamArray ChangeString() As String) As Integer

        Dim strButtonID As String = ""
        Dim strMessageID As String = MessageID
        Dim strMessage As String = ""

        Try
            'メッセージＩＤをもとにメッセージ取得
            If GetMsgFromResource(strMessageID, strButtonID, strMessage, ChangeString) = False Then
                'メッセージが取得できない場合
                strMessage = CSTR_DEFAULT_MSG
                strButtonID = CSTR_DEFAULT_BTNTYP
                strMessageID = CSTR_DEFAULT_MSGID
            End If

            'メッセージ用変数
            Dim objButtons As MessageBoxButtons
            Dim objIcon As MessageBoxIcon

            Select Case strButtonID
                Case "1" : objButtons = MessageBoxButtons.OK
                Case "2" : objButtons = MessageBoxButtons.OKCancel
                Case Else : objButtons = MessageBoxButtons.OK
            End Select

            ' For example, "I010" gets the Information icon, while an unknown prefix such as
            ' "W001" falls back to Error.
            Select Case Mid(strMessageID, 1, 1)
                Case "E" : objIcon = MessageBoxIcon.Error
                Case "Q" : objIcon = MessageBoxIcon.Question
                Case "I" : objIcon = MessageBoxIcon.Information
                Case Else : objIcon = MessageBoxIcon.Error
            End Select
            'メッセージ表示
            Return MessageBox.Show(strMessage, "ﾒｯｾｰｼﾞ:" & strMessageID, objButtons, objIcon)

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    #End Region

    #Region "リソースファイル取得"
    ''' <summary>
    ''' リソースファイル取得
    ''' </summary>
    Public Function GetMsgFromResource(ByVal MessageID As String _
                                , ByRef ButtonID As String _
                                , ByRef Message As String _
                                , Optional ByVal ChangeString() As String = Nothing) As Boolean

        Dim fileRep As ChiikiSeikyuCreateTool.Common.File.FileReplace = Nothing
        Dim objRM As ResourceManager = Nothing

        Try

            ' The result stays False if any later step throws, because the Catch block swallows
            ' the exception.
            GetMsgFromResource = False

            Dim strAsmName As String = Assembly.GetExecutingAssembly().GetName().Name
            'メッセージ
            objRM = New ResourceManager(strAsmName & ".Message", Assembly.GetCallingAssembly)
            ' If the ID is not present, GetString returns Nothing. The Replace call further down
            ' then throws, so the result stays False and ShowMessage uses the default message.
            Message = objRM.GetString(MessageID)

            'ボタンＩＤ判別
            If Mid(MessageID, 1, 1) = "Q" Then
                ' Q (question) IDs get button code "2", which gives OK/Cancel; every other ID gets
                ' "1", which gives OK.
                ButtonID = "2"
            Else
                ButtonID = "1"
            End If

            '置き換え対象がある場合
            If ChangeString IsNot Nothing Then
                fileRep = New ChiikiSeikyuCreateTool.Common.File.FileReplace
                '置き換え
                Message = fileRep.ChangeStringData(Message, ChangeString)
            End If

            '改行
            Message = Message.Replace(CSTR_RETURN, Constants.vbCrLf)

            GetMsgFromResource = True

        Catch ex As Exception
            'メッセージ取得不可
        Finally
            fileRep = Nothing
            objRM = Nothing
        End Try
    End Function
    #End Region
End Module
End Namespace
