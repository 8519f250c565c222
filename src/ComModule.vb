Option Compare Text

Friend Module ComModule

    Public gExePath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    'アセンブリ名
    Public gAsmName As String = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name

    '事業所番号
    Public gOfficeNo As String

    Public gJksyNo As String = ""
    Public gTeikyoYM As String = ""

    ' 行数、列数は 11 列目はCMBテキスト
    Public Const G071_MEISAI_COM_COLUMN As Integer = 12

    ' 行数、列数は 11 列目はCMBテクスト、12列目はCMB値
    Public Const G071_TOTAL_COM_COLUMN As Integer = 3
    ' 行数、列数は 9 列目はCMBテキスト
    Public Const G072_MEISAI_COM_COLUMN As Integer = 10
    ' 行数、列数は 9 列目はCMBテクスト、10列目はCMB値
    Public Const G072_TOTAL_COM_COLUMN As Integer = 2

    ''' <summary>
    ''' Module-wide flag, False until some caller sets it; anything in the assembly can read or
    ''' change it.
    ''' </summary>
    Public blnAutoSearch As Boolean = False

    ''' <summary>
    ''' コンボボックス用の元号リストを取得する関数
    ''' </summary>
    Public Function GetEraNameList(FromEraNo As Integer, Optional hasSpaceItem As Boolean = True) As String(,)
        ' The ja-JP culture gets the Japanese calendar, so GetEraName below turns era numbers into
        ' Japanese era names instead of the Gregorian era designator.
        Dim culture As New System.Globalization.CultureInfo( _
            "ja-JP", True)

        '使用する暦をCalendarプロパティに設定する
        culture.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()

        ' tmpFromEraNo is the number of eras before FromEraNo, so Eras.Length - tmpFromEraNo is
        ' how many eras get listed. For example, with 5 eras and FromEraNo 4, tmpFromEraNo is 3
        ' and eras 4 and 5 are listed.
        Dim tmpFromEraNo As Integer = FromEraNo - 1

        ' VB array bounds are upper bounds, so this makes count+1 rows (the blank row plus one per
        ' era) and 2 columns: column 0 is the display text and column 1 is the value. With the
        ' numbers above that is 3 rows.
        Dim eraList(culture.DateTimeFormat.Calendar.Eras.Length - tmpFromEraNo, 1) As String

        ' Row 0 is the blank choice, and its value is "0".
        eraList(0, 0) = String.Empty
        eraList(0, 1) = "0"

        ' Walks from FromEraNo up to the highest era number the calendar has. The text column gets
        ' a leading space and the value column holds the bare era name. FromEraNo is passed ByVal,
        ' so advancing it here leaves the caller's variable alone.
        For i As Integer = 1 To culture.DateTimeFormat.Calendar.Eras.Length - tmpFromEraNo
            eraList(i, 0) = " " & culture.DateTimeFormat.GetEraName(FromEraNo)
            eraList(i, 1) = culture.DateTimeFormat.GetEraName(FromEraNo)

            FromEraNo = FromEraNo + 1
        Next

        If hasSpaceItem = False Then
            ' This holds one row per era with no blank row. Array.Copy treats a rank-2 array as
            ' its row-major flattened elements, so starting at element 2 skips exactly row 0 and
            ' copies the remaining 2×count cells. In the example above the result is a 2×2 array
            ' holding the two eras.
            Dim tmpEraList(culture.DateTimeFormat.Calendar.Eras.Length - tmpFromEraNo - 1, 1) As String

            Array.Copy(eraList, 2, tmpEraList, 0, tmpEraList.Length)

            Return tmpEraList

        Else
            Return eraList
        End If

    End Function

    ''' <summary>
    ''' 和暦から西暦への変換処理
    ''' </summary>
    ''' <param name="Wareki">和暦日付</param>
    ''' <param name="WarekiFormat">和暦フォーマット</param>
    ''' <returns>西暦日付</returns>
    Public Function WarekiToSeireki(Wareki As String, WarekiFormat As String) As String
        Dim tClass As System.Globalization.CultureInfo = Nothing
        Try
            Dim tSeirekiFormat As String = String.Empty
            Dim tWareki As Date
            ' Only these two Wareki patterns get a matching Gregorian output pattern. Any other
            ' pattern leaves tSeirekiFormat empty, so ToString falls back to the general date
            ' format of the current culture.
            Select Case WarekiFormat
                Case "ggyy年MM月dd日"
                    tSeirekiFormat = "yyyyMMdd"
                Case "ggyy年MM月"
                    tSeirekiFormat = "yyyyMM"
            End Select


            tClass = New System.Globalization.CultureInfo("ja-JP")
            tClass.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
            ' With ja-JP and the Japanese calendar, "gg" matches an era name and "yy" a two-digit
            ' era year, and the calendar turns them into the actual date. Input that does not fit
            ' the pattern throws FormatException, which reaches the caller.
            tWareki = Date.ParseExact(Wareki, WarekiFormat, tClass)

            Return tWareki.ToString(tSeirekiFormat)
        Catch ex As Exception
            Throw ex
        Finally
            tClass = Nothing
        End Try
    End Function

    ''' <summary>
    ''' 西暦から和暦への変換処理
    ''' </summary>
    ''' <param name="Seireki">西暦日付</param>
    ''' <param name="SeirekiFormat">西暦フォーマット</param>
    ''' <returns>和暦日付</returns>
    Public Function SeirekiToWareki(Seireki As String, SeirekiFormat As String) As String
        Dim tClass As System.Globalization.CultureInfo = Nothing
        Try
            Dim tWarekiFormat As String = String.Empty
            Dim tSeireki As Date
            ' The mapping is the reverse of WarekiToSeireki: "yyyyMMdd" and "yyyyMM" get era
            ' patterns, and any other pattern leaves the output pattern empty.
            Select Case SeirekiFormat
                Case "yyyyMMdd"
                    tWarekiFormat = "ggyy年MM月dd日"
                Case "yyyyMM"
                    tWarekiFormat = "ggyy年MM月"
            End Select

            tClass = New System.Globalization.CultureInfo("ja-JP")
            tClass.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
            ' The input is parsed with the invariant Gregorian culture. Only the output step uses
            ' the Japanese calendar, so the era name and era year are worked out from the date
            ' while formatting.
            tSeireki = Date.ParseExact(Seireki, SeirekiFormat, System.Globalization.DateTimeFormatInfo.InvariantInfo)
            Return tSeireki.ToString(tWarekiFormat, tClass)
        Catch ex As Exception
            Throw ex
        Finally
            tClass = Nothing
        End Try
    End Function

    ''' <summary>
    ''' 和暦日付チェック処理
    ''' </summary>
    ''' <param name="Wareki">和暦日付</param>
    ''' <param name="WarekiFormat">和暦フォーマット</param>
    ''' <returns>true:妥当、false:妥当でない</returns>
    Public Function CheckWareki(Wareki As String, WarekiFormat As String) As Boolean
        Dim tClass As System.Globalization.CultureInfo = Nothing
        Try
            Dim tJapan As String
            Dim tWareki As Date
            tClass = New System.Globalization.CultureInfo("ja-JP")
            tClass.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()

            ' A string that does not fit WarekiFormat under the Japanese calendar is rejected here
            ' with False, not with an exception.
            If Date.TryParseExact(Wareki, WarekiFormat, tClass, Globalization.DateTimeStyles.None, tWareki) = False Then Return False
            ' This is a round trip: the parsed date is formatted back with the same pattern and
            ' culture and must equal the input character for character. String.Equals is ordinal,
            ' and Option Compare Text does not affect it, so only the canonical spelling of a
            ' valid date passes.
            tJapan = tWareki.ToString(WarekiFormat, tClass)
            If Wareki.Equals(tJapan) = False Then Return False
            Return True
        Catch ex As Exception
            Throw ex
        Finally
            tClass = Nothing
        End Try
    End Function

    ''' <summary>
    ''' DataTable作成関数
    ''' </summary>
    ''' <param name="dtDataTable">DataTable</param>
    ''' <param name="strRowDataArray">格納するデータ</param>
    ''' <returns>True:正常終了 False:エラー</returns>
    ''' <remarks>作成DATA:2008/08/19</remarks>
    Public Function fncCreateDataTable(ByRef dtDataTable As DataTable, ByVal strRowDataArray(,) As String) As Boolean

        Try
            ' The two fixed column names are added, so the table must not already have them. A
            ' second call on the same table throws DuplicateNameException.
            dtDataTable.Columns.Add("TEXT_M", GetType(String))
            dtDataTable.Columns.Add("VALUE_M", GetType(String))

            Dim drowRowData As DataRow = Nothing
            ' Each row of the array becomes one DataRow built from cells 0 and 1 only, which is
            ' the shape GetEraNameList returns. For example, its row 0 gives TEXT_M "" and VALUE_M
            ' "0".
            For intLoop1 As Integer = 0 To strRowDataArray.GetLength(0) - 1

                drowRowData = dtDataTable.NewRow()
                drowRowData.Item("TEXT_M") = strRowDataArray(intLoop1, 0)
                drowRowData.Item("VALUE_M") = strRowDataArray(intLoop1, 1)
                dtDataTable.Rows.Add(drowRowData)

            Next

            ' The added rows are marked Unchanged, so later change tracking on the table sees only
            ' edits made after loading.
            dtDataTable.AcceptChanges()

            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region " データチェック関数 "

    ''' <summary>
    ''' 時刻チェック関数 (##:##)
    ''' </summary>
    ''' <param name="strVal">チェックキーワード</param>
    ''' <returns>True:OK False:NG</returns>
    Public Function IsHhmm(ByVal strVal As String) As Boolean

        IsHhmm = True
        ' In VB, comparing Nothing with String.Empty using = gives True, so this check and the
        ' similar ones below accept both Nothing and "" as valid. Emptiness itself is judged by
        ' ErrMustInput.
        If strVal = String.Empty Then Return True

        ' Accepts "HHMM" or "HH:MM" with hours 00-23 and minutes 00-59. For example, "0930" and
        ' "09:30" pass, while "2400", "9:30" and "09:60" fail.
        IsHhmm = System.Text.RegularExpressions.Regex.IsMatch(strVal, "^(([01]\d[0-5]\d|2[0-3][0-5]\d)|([01]\d:[0-5]\d|2[0-3]:[0-5]\d))$")
    End Function

    ''' <summary>
    ''' 郵便番号チェック関数
    ''' </summary>
    ''' <param name="strVal">チェックキーワード</param>
    ''' <returns>True:OK False:NG</returns>
    Public Function IsPost(ByVal strVal As String) As Boolean

        IsPost = True
        If strVal = String.Empty Then Return True

        ' Accepts 3 digits, a hyphen and 4 digits, or 7 digits in a row. "123-4567" and "1234567"
        ' pass; "1234-567" fails.
        IsPost = System.Text.RegularExpressions.Regex.IsMatch(strVal, "^(([0-9]{3}-[0-9]{4})|([0-9]{7}))$")

    End Function

    ''' <summary>全角判定</summary>
    Public Function IsFull(ByVal strVal As String) As Boolean

        IsFull = True
        ' The check fails if any character lies in printable ASCII (space through ~) or in the
        ' halfwidth katakana range ｡ to ﾟ. Every other character, full-width ones included,
        ' passes.
        If strVal = String.Empty Then Return True

        '全角のみ
        IsFull = System.Text.RegularExpressions.Regex.IsMatch(strVal, "^[^ -~｡-ﾟ]+$")

    End Function

    ''' <summary>被保険者番号判定</summary>
    Public Function IsHihokenNO(ByVal strVal As String) As Boolean
        IsHihokenNO = True
        If strVal = String.Empty Then
            IsHihokenNO = True
            Exit Function
        End If
        ' The length must be exactly G072_MEISAI_COM_COLUMN (10), so changing that column constant
        ' also changes this check.
        If strVal.Length <> G072_MEISAI_COM_COLUMN Then
            IsHihokenNO = False
            Exit Function
        End If

        ' The first character must be an uppercase H or a digit, followed by digits only; Regex
        ' ignores Option Compare Text. "H123456789" passes and "h123456789" fails.
        IsHihokenNO = System.Text.RegularExpressions.Regex.IsMatch(strVal, "^[H0-9][0-9]+$")

    End Function

    ''' <summary>半角数値判定</summary>
    Public Function IsHalfNumber(ByVal strVal As String) As Boolean

        IsHalfNumber = True
        If strVal = String.Empty Then Return True

        ' Only ASCII digits are accepted, with no sign, decimal point or full-width digits.
        IsHalfNumber = System.Text.RegularExpressions.Regex.IsMatch(strVal, "^[0-9]+$")

    End Function

    ''' <summary>半角数値(ハイフン付き)判定</summary>
    Public Function IsHalfNumberHyphen(ByVal strVal As String) As Boolean

        IsHalfNumberHyphen = True
        If strVal = String.Empty Then Return True

        ' Digits and hyphens may come in any order and number, so "12-34" passes and so does "--".
        IsHalfNumberHyphen = System.Text.RegularExpressions.Regex.IsMatch(strVal, "^[\-0-9]+$")

    End Function

    ''' <summary>半角英数判定</summary>
    Public Function IsHalfAlphaNumber(ByVal strVal As String) As Boolean

        IsHalfAlphaNumber = True
        If strVal = String.Empty Then Return True

        ' Only ASCII letters and digits are accepted.
        IsHalfAlphaNumber = System.Text.RegularExpressions.Regex.IsMatch(strVal, "^[a-zA-Z0-9]+$")

    End Function

    ''' <summary>半角カナ判定</summary>
    Public Function IsHalfKana(ByVal strVal As String) As Boolean

        IsHalfKana = True
        If strVal = String.Empty Then Return True

        ' Spaces are removed before matching, so "ｱｲ ｳ" passes. A string of only spaces becomes
        ' empty and fails the + match.
        IsHalfKana = System.Text.RegularExpressions.Regex.IsMatch(strVal.Replace(" ", ""), "^[\uFF61-\uFF9F]+$")   '半角カタカナ

    End Function

    ''' <summary>全角文字、半角カナ判定（SJISコードでバイト数チェック）</summary>
    Public Function IsZenkaku(ByVal strVal As String) As Boolean

        IsZenkaku = True
        If strVal = String.Empty Then Return True

        ' Returns True when every character takes two bytes in Shift_JIS. "あい" is 4 bytes for 2
        ' characters and passes; "あa" is 3 bytes against 4 and fails.
        IsZenkaku = (System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strVal) = strVal.Length * 2)

    End Function

    ''' <summary>文字数判定</summary>
    Public Function IsLength(ByVal strVal As String, ByVal intLength As Integer) As Boolean
        IsLength = True
        If strVal = String.Empty Then Return True

        ' Compares the UTF-16 character count, not bytes, so "あいう" has length 3.
        IsLength = (strVal.Length = intLength)

    End Function

    ''' <summary>必須入力判定</summary>
    Public Function ErrMustInput(ByVal strVal As String) As Boolean
        ' Unlike the checks above, True here means the error case: the value is empty or only
        ' whitespace, with the full-width space also trimmed.
        ErrMustInput = (strVal.Trim = String.Empty)
    End Function

    ''' <summary>データ型チェック</summary>
    ''' <param name="strVal">未チェック文字列</param>
    ''' <returns>True:OK False:NG</returns>
    Public Function IsDateType(ByVal strVal As String) As Boolean

        Try
            ' Only eight-character strings without separators qualify. A Nothing argument throws
            ' at Length and the Catch turns that into False.
            IsDateType = False

            'ハイフンなどのセパレータはないものとする
            If strVal.Length <> 8 Then Return False

            'スラッシュを一旦付加し、日付チェック
            strVal = strVal.Insert(strVal.Length - 4, "/")
            ' Trace for "yyyyMMdd": the first insert at 8-4=4 gives "yyyy/MMdd" (9 characters).
            ' The second insert at 9-2=7 gives "yyyy/MM/dd", which IsDate parses under the current
            ' culture.
            strVal = strVal.Insert(strVal.Length - 2, "/")

            IsDateType = IsDate(strVal)

        Catch ex As Exception
            Return False
        End Try

    End Function

#End Region

End Module
