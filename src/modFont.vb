''' <summary>
''' Builds fonts from a family set once by setDefaulFont and a size given as text, keeping one
''' default-size font to hand out again. setDefaulFont must run before the other functions, since
''' _getFont reads the stored family and falls back to the stored size.
''' </summary>
Module modFont

    Private DEFAULT_FONT_STYLE As String
    Private DEFAULT_FONT_SIZE As String
    Private DefaulFont As Font

    ''' <summary>
    ''' 標準のフォンドは変えない
    ''' </summary>
    ''' <param name="Style">固定する</param>
    ''' <param name="Size">固定する</param>
    ''' <remarks></remarks>
    Public Sub setDefaulFont(ByVal Style As String, ByVal Size As String)

        DEFAULT_FONT_STYLE = Style
        DEFAULT_FONT_SIZE = Size
        DefaulFont = _getFont(Size)

    End Sub

    ''' <summary>
    ''' 標準のフォンド
    ''' </summary>
    ''' <param name="sFontSize"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function getFont(ByRef sFontSize As String) As Font

        ' Compares the sizes as text, so "09" would not match "9" and would get a new font.
        If sFontSize = DEFAULT_FONT_SIZE Then

            ' The cached font is shared, not copied, so callers must not dispose it.
            getFont = DefaulFont
            Exit Function

        End If

        getFont = _getFont(sFontSize)

    End Function
    ''' <summary>
    ''' システムのデフォルトフォントを取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function getDefaulFont() As Font

        getDefaulFont = DefaulFont

    End Function


    ''' <summary>
    ''' フォント
    ''' </summary>
    ''' <param name="sFontSize"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function _getFont(ByRef sFontSize As String) As Font

        Dim f As Font
        Dim iFontSize As Integer
        Const FontFamilySystemLang As String = "Microsoft Sans Serif"

        iFontSize = CInt(Lib_mod.toNum(sFontSize))

        ' Text that converts to zero or less falls back to the stored default size.
        If iFontSize <= 0 Then

            iFontSize = DEFAULT_FONT_SIZE

        End If

        f = New Font(DEFAULT_FONT_STYLE, iFontSize, Drawing.FontStyle.Regular)

        ' A font's text form names its family; Microsoft Sans Serif here means it was asked for or
        ' substituted, and the family is then chosen by SYSTEM_LANGUAGE.
        If InStr(f.ToString, FontFamilySystemLang) > 0 Then  'システムのデフォルトフォントが "Microsoft Sans Serif"ならば

            'システム言語別のフォント名を求める
            Dim FontFamily As String

            Select Case Trim(SYSTEM_LANGUAGE)

                Case "jpn"

                    FontFamily = "ＭＳ Ｐゴシック"

                Case "eng"

                    FontFamily = "Times New Roman"

                Case Else

                    FontFamily = FontFamilySystemLang

            End Select

            f.Dispose()
            f = New Font(FontFamily, iFontSize, Drawing.FontStyle.Regular)

        End If

        _getFont = f

    End Function


End Module
