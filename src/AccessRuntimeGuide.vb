' Checks that the bundled CSCTMST.accdb database opens through the ACE OLEDB 16.0 provider. When
' the failure is that the provider is not registered, it turns that failure into a guidance error
' code. TryConnectAccessDb is the public entry point; in that one case it calls BuildGuideErrCode,
' which combines the bitness found in the registry with the bitness of the process and the
' operating system. Registry probes go through ReadOfficeBitnessFromValue and NormalizeBitness,
' which turn a missing key, a missing value, a read error or unrecognised text into Unknown.
Option Compare Text

Imports Microsoft.Win32

Public Class AccessRuntimeGuide

    Public Enum BitKind

        Unknown = 0
        X86 = 1
        X64 = 2

    End Enum

    ''' <summary>
    ''' Access データベースの接続確認を行い、失敗時はエラーコードを設定する
    ''' </summary>
    ''' <param name="ErrCode">失敗時に設定するエラーコード</param>
    ''' <returns>成功時True</returns>
    Public Shared Function TryConnectAccessDb(ByRef ErrCode As String) As Boolean

        ' Declared outside the Try so the Finally block can close whatever connection was created,
        ' whether Open succeeded or threw.
        Dim oleConn As System.Data.OleDb.OleDbConnection = Nothing

        Try

            Dim AccessFilePath As String = ComModule.gExePath & "\Data\" & "CSCTMST.accdb"
            ' The provider name here must match the text tested in the Catch block; if only one is
            ' changed, the unregistered-provider case is no longer recognised.
            Dim ConnStr As String =
                "Provider=Microsoft.ACE.OLEDB.16.0;" &
                "Data Source=" & AccessFilePath & ";" &
                "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

            oleConn = New System.Data.OleDb.OleDbConnection(ConnStr)

            ' The connection is only a probe: Finally closes it right after True is returned, and
            ' ErrCode is left as the caller passed it.
            oleConn.Open()
            Return True

        Catch ex As Exception

            ' String.Contains is an ordinal, case-sensitive search that Option Compare Text does
            ' not affect, and both the provider name and the Japanese "not registered on the local
            ' computer" text must appear. Any other failure, such as a missing file or a rejected
            ' password, is rethrown and ErrCode stays unchanged.
            If ex.Message.Contains("Microsoft.ACE.OLEDB.16.0") AndAlso
               ex.Message.Contains("プロバイダーはローカルのコンピューターに登録されていません") Then

                ErrCode = BuildGuideErrCode()

                Return False

            Else

                Throw ex

            End If

        Finally

            If Not IsNothing(oleConn) Then oleConn.Close() : oleConn = Nothing

        End Try

    End Function

    Private Shared Function BuildGuideErrCode() As String

        Try

            ' Three registry outcomes times two process widths give the codes, and the OS width is
            ' consulted only when the registry gives no answer. For example, "x64" in the registry
            ' with a 32-bit process yields E903.
            Dim OfficeBit As BitKind = GetInstalledOfficeBitness()
            Dim ProcessBit As BitKind = GetCurrentProcessBitness()
            Dim ErrCode As String = String.Empty

            If OfficeBit = BitKind.X86 Then

                If ProcessBit = BitKind.X86 Then

                    ErrCode = "E901"

                Else

                    ErrCode = "E902"

                End If

            ElseIf OfficeBit = BitKind.X64 Then

                If ProcessBit = BitKind.X86 Then

                    ErrCode = "E903"

                Else

                    ErrCode = "E904"

                End If

            Else

                ' Every registry probe returned Unknown. GetCurrentProcessBitness never returns
                ' Unknown, so the Else below always means a 64-bit process.
                If ProcessBit = BitKind.X86 Then

                    If Environment.Is64BitOperatingSystem Then

                        ErrCode = "E906"

                    Else

                        ErrCode = "E905"

                    End If

                Else

                    If Environment.Is64BitOperatingSystem Then

                        ErrCode = "E908"

                    Else

                        ErrCode = "E907"

                    End If

                End If

            End If

            Return ErrCode

        Catch ex As Exception

            Throw ex

        End Try

    End Function

    Private Shared Function GetCurrentProcessBitness() As BitKind

        Try

            If Environment.Is64BitProcess Then

                Return BitKind.X64

            End If

            Return BitKind.X86

        Catch ex As Exception

            Throw ex

        End Try

    End Function

    Private Shared Function GetInstalledOfficeBitness() As BitKind

        Try

            ' Within this key, Platform is tried before OfficeClientEdition, and the 64-bit view
            ' is read before the 32-bit view for each value. The first result that is not Unknown
            ' ends the search.
            Dim ClickToRunKeyPaths As String() = New String() {
                "SOFTWARE\Microsoft\Office\ClickToRun\Configuration"
            }

            For Each ClickToRunKeyPath In ClickToRunKeyPaths

                Dim Detected As BitKind = ReadOfficeBitnessFromValue(RegistryView.Registry64, ClickToRunKeyPath, "Platform")
                If Detected <> BitKind.Unknown Then
                    Return Detected
                End If

                Detected = ReadOfficeBitnessFromValue(RegistryView.Registry32, ClickToRunKeyPath, "Platform")
                If Detected <> BitKind.Unknown Then
                    Return Detected
                End If


                Detected = ReadOfficeBitnessFromValue(RegistryView.Registry64, ClickToRunKeyPath, "OfficeClientEdition")
                If Detected <> BitKind.Unknown Then
                    Return Detected
                End If


                Detected = ReadOfficeBitnessFromValue(RegistryView.Registry32, ClickToRunKeyPath, "OfficeClientEdition")
                If Detected <> BitKind.Unknown Then
                    Return Detected
                End If

            Next


            ' Fallback when the key above yields nothing. Versions are tried newest first, so if
            ' 16.0 and 14.0 both record Bitness, the 16.0 value wins.
            Dim OfficeVersions As String() = New String() {"16.0", "15.0", "14.0"}
            For Each OfficeVersion In OfficeVersions

                Dim OutlookKeyPath As String = "SOFTWARE\Microsoft\Office\" & OfficeVersion & "\Outlook"

                Dim Detected As BitKind = ReadOfficeBitnessFromValue(RegistryView.Registry64, OutlookKeyPath, "Bitness")
                If Detected <> BitKind.Unknown Then
                    Return Detected
                End If


                Detected = ReadOfficeBitnessFromValue(RegistryView.Registry32, OutlookKeyPath, "Bitness")
                If Detected <> BitKind.Unknown Then
                    Return Detected
                End If

            Next

            Return BitKind.Unknown

        Catch ex As Exception

            Throw ex

        End Try

    End Function

    Private Shared Function ReadOfficeBitnessFromValue(ByVal RegView As RegistryView,
                                                      ByVal SubKeyPath As String,
                                                      ByVal ValueName As String) As BitKind

        Try

            ' An explicit RegistryView lets a 32-bit process read the 64-bit view and vice versa,
            ' which is why callers probe both views.
            Using BaseKey As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegView)
                Using SubKey As RegistryKey = BaseKey.OpenSubKey(SubKeyPath, False)

                    If SubKey Is Nothing Then
                        Return BitKind.Unknown
                    End If

                    Dim Value As Object = SubKey.GetValue(ValueName)
                    If Value Is Nothing Then
                        Return BitKind.Unknown
                    End If

                    ' ToString lets string values such as "x64" and DWORD values such as 64 go
                    ' through the same text matching.
                    Return NormalizeBitness(Value.ToString())

                End Using
            End Using

        Catch ex As Exception

            ' Any registry error, such as denied access, counts as an absent value, so the search
            ' moves on to the next probe.
            Return BitKind.Unknown

        End Try

    End Function

    Private Shared Function NormalizeBitness(ByVal Value As String) As BitKind

        If String.IsNullOrWhiteSpace(Value) Then
            Return BitKind.Unknown
        End If

        ' Trimming and lower-casing make " X64 " match "x64"; other text, such as "amd64", maps to
        ' Unknown.
        Select Case Value.Trim().ToLowerInvariant()

            Case "32", "x86"
                Return BitKind.X86

            Case "64", "x64"
                Return BitKind.X64

            Case Else
                Return BitKind.Unknown

        End Select

    End Function

End Class
