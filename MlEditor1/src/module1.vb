''' <summary>
''' Loads and saves text files for the editor, and also holds a helper that negates a Boolean.
''' TextLoad reads a file's raw bytes into memory and hands them to CharFunc.GetCode to guess the
''' encoding. It then decodes the bytes with that guess, or falls back to the library's own text
''' reader when GetCode returns Nothing. TextSave writes text back with the system default encoding
''' after turning every line ending into CRLF.
''' </summary>
Module Common
    '値を反転する関数
    '使いにくいのでこの関数を作った
    ' ex): x = ChangeBoolean(x)  -> xの値を反転する
    '       (変数xに値を入れた時、値が反転する)

    Function ChangeBoolean(ByVal value As Boolean) As Boolean
        If value Then
            Return False
        Else
            Return True
        End If
    End Function
End Module
Module File

    Public ActiveEncode As System.Text.Encoding = System.Text.Encoding.GetEncoding("shift-jis")
    'ファイルを読み込んで、内部の文字列を返す
    Public Function TextLoad(ByVal FilePath As String) As String
        'ファイルが存在しない場合終了
        If My.Computer.FileSystem.FileExists(FilePath) = False Then Return Nothing

        'ファイル読み込み
        Dim Fs As New System.IO.FileStream(FilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        ' The upper bound is Length - 1, so the array holds exactly Length bytes; an empty file
        ' gives a zero-length array, and GetCode answers that with Nothing.
        Dim Buffer(Fs.Length - 1) As Byte
        Fs.Read(Buffer, 0, Buffer.Length)
        Fs.Close()

        'ファイルのエンコードを取得・設定
        Dim ReadEncode = CharFunc.GetCode(Buffer)

        'エンコード分の変換をしたバッファを文字列に変換

        Dim TEXT As String = ""
        If Not ReadEncode Is Nothing Then
            TEXT = ReadEncode.GetString(Buffer)     'エンコードが取得できた場合、書いてあるとおりの計算
        Else
            ' Reached when GetCode cannot decide, including pure ASCII text where all three counts
            ' tie at zero; the file is read from disk a second time.
            TEXT = My.Computer.FileSystem.ReadAllText(FilePath) '取得できなかった場合自動判定詐欺(!?)
        End If
        Return TEXT
    End Function

    'テキストデータをファイルに書き込む
    Public Sub TextSave(ByVal Filepath As String, ByVal Contents As String)
        'パスがない場合終了
        If Filepath = Nothing Then Exit Sub

        '書き込み(エンコードは既定値)
        Dim SW As New System.IO.StreamWriter(Filepath, False, System.Text.Encoding.Default)
        ' Each CRLF, lone CR or lone LF becomes CRLF; CRLF is listed first so that one pair is not
        ' turned into two line breaks.
        Dim rep As String = System.Text.RegularExpressions.Regex.Replace(Contents, "\r\n|\r|\n", vbCrLf)
        SW.Write(rep)
        SW.Close()
    End Sub
End Module

Public Class CharFunc
    Public Shared Function GetCode(ByVal byts As Byte()) As System.Text.Encoding
        Dim sjisCountK As Integer
        Dim jisCount As Integer
        Dim utf8Count As Integer
        Dim len As Integer = byts.Length()
        Dim ctrlCount As Integer = 0
        Dim nullCount As Integer = 0
        Dim codeA As Byte, codeB As Byte
        Dim i As Integer
        For i = 0 To len - 1
            ' Any of the bytes 0 to 6, 127 or 255 ends the guess here, before the multibyte scans
            ' below are run.
            If byts(i) <= 6 OrElse byts(i) = 127 OrElse byts(i) = &HFF Then
                ctrlCount += 1
                ' Counts a zero byte that is neither first nor last and follows a byte of at most
                ' 127; for 41 00 42 00 only the zero at index 1 counts, so those bytes are decoded
                ' as UTF-16.
                If len - 1 > i AndAlso byts(i) = 0 AndAlso i > 0 AndAlso byts(i - 1) <= 127 Then nullCount += 1
            End If
        Next i
        If ctrlCount > 0 Then
            If nullCount > 0 Then
                Return System.Text.Encoding.Unicode
            Else
                Return Nothing
            End If
        End If
        For i = 0 To len - 2
            codeA = byts(i)
            codeB = byts(i + 1)
            ' An escape byte followed by one of these JIS escape sequences picks code page 50220
            ' at once, before any counting is done.
            If codeA = &H1B Then
                If codeB >= &H80 Then
                    Return System.Text.Encoding.ASCII
                ElseIf len - 2 > i AndAlso codeB = &H24 AndAlso byts(i + 2) = &H40 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                ElseIf len - 2 > i AndAlso codeB = &H24 AndAlso byts(i + 2) = &H42 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                ElseIf len - 5 > i AndAlso codeB = &H26 AndAlso byts(i + 2) = &H40 AndAlso byts(i + 3) = &H1B AndAlso byts(i + 4) = &H24 AndAlso byts(i + 5) = &H42 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                ElseIf len - 3 > i AndAlso codeB = &H24 AndAlso byts(i + 2) = &H28 AndAlso byts(i + 3) = &H44 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                ElseIf len - 2 > i AndAlso codeB = &H28 AndAlso (byts(i + 2) = &H42 OrElse byts(i + 2) = &H4A) Then
                    Return System.Text.Encoding.GetEncoding(50220)
                ElseIf len - 2 > i AndAlso codeB = &H28 AndAlso byts(i + 2) = &H49 Then
                    Return System.Text.Encoding.GetEncoding(50220)
                End If
            End If
        Next i
        ' Each Shift-JIS-style lead and trail pair adds 2, and the For counter skips the trail
        ' byte; for 82 A0 this count is 2 while the other two scans find 0, so 932 is returned.
        For i = 0 To len - 2
            codeA = byts(i)
            codeB = byts(i + 1)
            If (codeA >= &H81 AndAlso codeA <= &H9F OrElse codeA >= &HE0 AndAlso codeA <= &HFC) AndAlso (codeB >= &H40 AndAlso codeB <= &H7E OrElse codeB >= &H80 AndAlso codeB <= &HFC) Then
                sjisCountK += 2
                i += 1
            End If
        Next i
        ' EUC-style pairs add 2 and three-byte runs led by 8F add 3, again skipping the bytes
        ' already consumed.
        For i = 0 To len - 2
            codeA = byts(i)
            codeB = byts(i + 1)
            If (codeA >= &HA1 AndAlso codeA <= &HFE AndAlso codeB >= &HA1 AndAlso codeB <= &HFE) OrElse (codeA = &H8E AndAlso codeB >= &HA1 AndAlso codeB <= &HDF) Then
                jisCount += 2
                i += 1
            ElseIf len - 2 > i AndAlso codeA = &H8F AndAlso codeB >= &HA1 AndAlso codeB <= &HFE AndAlso byts(i + 2) >= &HA1 AndAlso byts(i + 2) <= &HFE Then
                jisCount += 3
                i += 2
            End If
        Next i
        ' Two-byte and three-byte UTF-8 patterns are scored the same way; longer forms add
        ' nothing.
        For i = 0 To len - 2
            codeA = byts(i)
            codeB = byts(i + 1)
            If codeA >= &HC0 AndAlso codeA <= &HDF AndAlso codeB >= &H80 AndAlso codeB <= &HBF Then
                utf8Count += 2
                i += 1
            ElseIf len - 2 > i AndAlso codeA >= &HE0 AndAlso codeA <= &HEF AndAlso codeB >= &H80 AndAlso codeB <= &HBF AndAlso byts(i + 2) >= &H80 AndAlso byts(i + 2) <= &HBF Then
                utf8Count += 3
                i += 2
            End If
        Next i
        ' An encoding is chosen only when its count is strictly greater than both others; any tie,
        ' such as all zeros, returns Nothing.
        If jisCount > sjisCountK AndAlso jisCount > utf8Count Then
            Return System.Text.Encoding.GetEncoding(51932)
        ElseIf sjisCountK > jisCount AndAlso sjisCountK > utf8Count Then
            Return System.Text.Encoding.GetEncoding(932)
        ElseIf utf8Count > jisCount AndAlso utf8Count > sjisCountK Then
            Return System.Text.Encoding.UTF8
        End If
        Return Nothing
    End Function
End Class
