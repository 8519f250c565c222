Namespace Common.Config

    ''' <summary>
    ''' XmlConfクラス
    ''' XMLファイルに特化したコンフィグ管理クラス
    ''' </summary>
    Public Class XmlConf
        Implements IConf

#Region "変数の宣言"

        ''' <summary>コンフィグXmlオブジェクト</summary>
        Private mXmlConf As System.Xml.XmlDocument
        ''' <summary>読み込み中のXmlファイルパス</summary>
        Private mstrFilePath As String

#End Region

#Region "コンストラクタ"
        Public Sub New()
            mXmlConf = New System.Xml.XmlDocument
            ' With no resolver, Load does not fetch external DTDs or entities that the document
            ' references.
            mXmlConf.XmlResolver = Nothing

        End Sub
        Public Sub New(ByVal FilePath As String)
            mXmlConf = New System.Xml.XmlDocument
            mXmlConf.XmlResolver = Nothing
            ' This constructor loads at once, so a missing or malformed file throws from New.
            Me.Load(FilePath)


        End Sub
#End Region

#Region "IConfメンバの実装"

        Public Function Load(ByVal FilePath As String) As Boolean Implements  _
            IConf.Load
            ' The path is stored before loading so that Save writes back to the same file. A
            ' failed Load still replaces the stored path.
            mstrFilePath = FilePath
            mXmlConf.Load(mstrFilePath)
            Return True
        End Function

        Public Function SaveAs(ByVal FilePath As String,  _
                               Optional ByVal OverWrite As Boolean = False) As Boolean Implements  _
                                IConf.SaveAs

            '上書き不許可でファイルがある場合、例外を投げる
            If OverWrite.Equals(False) Then
                ' Without OverWrite, an existing target raises IOException before anything is
                ' written. SaveAs leaves the stored path alone, so a later Save still targets the
                ' loaded file.
                If System.IO.File.Exists(FilePath) Then Throw New System.IO.IOException
            End If
            mXmlConf.Save(FilePath)

            Return True
        End Function

        Public Function Save() As Boolean Implements  _
            IConf.Save
            ' A prior Load is needed; otherwise mstrFilePath is Nothing.
            mXmlConf.Save(mstrFilePath)
            Return True
        End Function

        Public Function Close() As Boolean Implements  _
            IConf.Close
            ' After this, every member that touches mXmlConf, Load included, meets Nothing and
            ' throws.
            mXmlConf = Nothing
            Return True
        End Function

        Public Function GetValue(ByVal KeyWord As String) As String Implements  _
             IConf.GetValue
            Dim tXmlNode As System.Xml.XmlNode
            Try
                ' KeyWord is an XPath expression such as "/config/db/path". A missing node returns
                ' "" just as an empty element does. An invalid expression is written to the
                ' console and rethrown.
                tXmlNode = mXmlConf.SelectSingleNode(KeyWord)
                If IsNothing(tXmlNode) = True Then
                    Return ""
                End If
                Return tXmlNode.InnerText

            Catch ex As Exception
                System.Console.Write(ex.ToString)
                Throw
            End Try
        End Function

        Public Function SetValue(ByVal KeyWord As String, ByVal Value As String) As Boolean Implements  _
            IConf.SetValue

            Dim tXmlNode As System.Xml.XmlNode = mXmlConf.SelectSingleNode(KeyWord)
            ' Only existing nodes are written; nothing is created. Changes stay in memory until
            ' Save or SaveAs.
            If tXmlNode Is Nothing Then Return False
            tXmlNode.InnerText = Value
            Return True

        End Function

        Public Function GetValues(ByVal KeyWord As String) As String()
            Dim tXmlNodeList As System.Xml.XmlNodeList
            tXmlNodeList = mXmlConf.SelectNodes(KeyWord)
            Dim i As Integer
            Dim tArrayString() As String = New String() {}
            ' Collects the InnerText of each match in document order. No match gives an empty
            ' array, not Nothing, and ReDim Preserve grows the array by one element per node.
            For i = 0 To tXmlNodeList.Count - 1
                ReDim Preserve tArrayString(i)
                tArrayString(i) = tXmlNodeList.Item(i).InnerText
            Next

            Return tArrayString
        End Function

        Public Function GetNodeList(ByVal KeyWord As String) As System.Xml.XmlNodeList
            ' Returns the node list itself for callers that need attributes or child nodes rather
            ' than text.
            Return mXmlConf.SelectNodes(KeyWord)
        End Function

#End Region

    End Class

End Namespace
