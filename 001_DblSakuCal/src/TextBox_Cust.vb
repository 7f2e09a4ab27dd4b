Imports System.ComponentModel

''' <summary>
''' Restricts typed, edited and pasted text according to the mode chosen in InputValueRegulation.
''' </summary>
Public Class TextBox_Cust
    '入力制限
    Public Enum Inputregulation_Type
        None            '無効
        RealNumber      '実数
        RealNumberPlus  '正の実数
        IntNumber       '整数
        IntNumberPlus   '正の整数
    End Enum
    ''' <summary>
    ''' None by default, so every check in the class is off until the mode is set.
    ''' </summary>
    Private _InputValueRegulation As Inputregulation_Type = Inputregulation_Type.None
    <CategoryAttribute("動作2"), DescriptionAttribute("入力値の規制を行います。" & Chr(13) & Chr(10) & _
        "None：無効" & Chr(13) & Chr(10) & _
        "RealNumber：実数のみ" & Chr(13) & Chr(10) & _
        "RealNumberPlus：正の実数のみ" & Chr(13) & Chr(10) & _
        "IntNumber：整数のみ" & Chr(13) & Chr(10) & _
        "IntNumberPlus：正の整数のみ")> Public Property InputValueRegulation() As Inputregulation_Type
        Get
            Return Me._InputValueRegulation
        End Get
        Set(ByVal Value As Inputregulation_Type)
            Me._InputValueRegulation = Value
        End Set
    End Property
    ''' <summary>
    ''' Follows the WinForms designer's ShouldSerialize/Reset naming pattern. The property is
    ''' written to designer code only when it differs from None, and Reset puts it back to None.
    ''' </summary>
    Private Function ShouldSerializeInputValueRegulation() As Boolean
        Return InputValueRegulation <> Inputregulation_Type.None
    End Function
    Private Sub ResetInputValueRegulation()
        Me._InputValueRegulation = Inputregulation_Type.None
    End Sub

    Private Sub RealNum()
        ' A lone "-" is skipped so that a negative number can be typed one character at a time.
        Dim ErrFlg As Boolean = True
        Try
            If Me.Text <> "-" Then Double.Parse(Me.Text)
        Catch
            ErrFlg = False
        End Try
        ' When the text is rejected, clearing it raises OnTextChanged again with "", which skips
        ' every check, so the clearing does not loop.
        If ErrFlg = False Then
            Call PLCMessage.S008DblEndless.MSG_InputErr()
            Me.Text = ""
            Exit Sub

        End If
    End Sub

    Private Sub RealNum_test()
        Dim ErrFlg As Boolean = True
        Dim num As Double

        ' The same check as RealNum, but done with TryParse instead of catching an exception.
        If Me.Text <> "-" Then
            If Double.TryParse(Me.Text, num) = False Then
                ErrFlg = False
            End If
        End If

        If ErrFlg = False Then
            Call PLCMessage.S008DblEndless.MSG_InputErr()
            Me.Text = ""
            Exit Sub

        End If
    End Sub

    Private Sub RealNumPlus()
        Dim ErrFlg As Boolean = True
        Try
            ' Any minus sign rejects the text. A lone "." also fails Double.Parse, so typing "."
            ' first clears the box, while "1." parses and stays.
            If Me.Text.IndexOf("-") >= 0 Then Throw New Exception("正の実数以外が入力されています。")
            Double.Parse(Me.Text)
        Catch
            ErrFlg = False
        End Try
        If ErrFlg = False Then
            Call PLCMessage.S008DblEndless.MSG_InputErr()
            Me.Text = ""
            Exit Sub
        End If
    End Sub

    Private Sub IntNum()
        Dim DataStr() As Char
        Dim ErrFlg As Boolean = True

        DataStr = Me.Text.ToCharArray
        ' Only digits and a minus sign pass this check.
        For Each chkStr As Char In DataStr
            If Char.IsDigit(chkStr) = False Then
                If chkStr <> "-"c Then
                    Call PLCMessage.S008DblEndless.MSG_InputErr()
                    Me.Text = ""
                    Exit Sub
                Else
                    ' A minus anywhere after index 0 rejects the text. "-" and "-12" stay, while
                    ' "1-2" and "--" are cleared.
                    If Me.Text.LastIndexOf("-") > 0 Then
                        Call PLCMessage.S008DblEndless.MSG_InputErr()
                        Me.Text = ""
                        Exit Sub
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub IntNumPlus()
        Dim DataStr() As Char
        Dim ErrFlg As Boolean = True

        DataStr = Me.Text.ToCharArray
        ' Any non-digit, including "-" and ".", clears the whole text.
        For Each chkStr As Char In DataStr
            If Char.IsDigit(chkStr) = False Then
                Call PLCMessage.S008DblEndless.MSG_InputErr()
                Me.Text = ""
                Exit Sub
            End If
        Next
    End Sub

    '入力値チェック
    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        ' Validation runs before MyBase.OnTextChanged. When text is rejected, the nested change to
        ' "" raises the base event first, and this call then raises it a second time.
        If Me.Text <> "" Then
            If Me.InputValueRegulation = Inputregulation_Type.RealNumber Then
                Call RealNum()
            ElseIf Me.InputValueRegulation = Inputregulation_Type.RealNumberPlus Then
                Call RealNumPlus()
            ElseIf Me.InputValueRegulation = Inputregulation_Type.IntNumber Then
                Call IntNum()
            ElseIf Me.InputValueRegulation = Inputregulation_Type.IntNumberPlus Then
                Call IntNumPlus()
            End If
        End If
        MyBase.OnTextChanged(e)
    End Sub

    ' ****************************************************
    ' * キーが押されたときに呼び出される処理
    ' ****************************************************
    Private Sub Dbl(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Handled = True discards the character. At key level, digits, Backspace, "." and "-" pass
        ' in any number and position; combinations such as "1.2.3" are caught later in
        ' OnTextChanged.
        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) AndAlso _
           (e.KeyChar <> ChrW(Keys.Back)) AndAlso _
           e.KeyChar <> "."c AndAlso _
           e.KeyChar <> "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub DblPlus(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) AndAlso _
           (e.KeyChar <> ChrW(Keys.Back)) AndAlso _
           e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    Private Sub Int(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) AndAlso _
           (e.KeyChar <> ChrW(Keys.Back)) AndAlso _
           e.KeyChar <> "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub IntPlus(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) AndAlso _
           (e.KeyChar <> ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If Me.InputValueRegulation = Inputregulation_Type.RealNumber Then
            Call Dbl(e)
        ElseIf Me.InputValueRegulation = Inputregulation_Type.RealNumberPlus Then
            Call DblPlus(e)
        ElseIf Me.InputValueRegulation = Inputregulation_Type.IntNumber Then
            Call Int(e)
        ElseIf Me.InputValueRegulation = Inputregulation_Type.IntNumberPlus Then
            Call IntPlus(e)
        End If
        MyBase.OnKeyPress(e)
    End Sub

    ''' <summary>
    ''' Maps full-width digits to ASCII, so "１２.５" becomes "12.5". Other full-width characters are
    ''' left unchanged.
    ''' </summary>
    Public Shared Function NumHalfConvert(ByVal str As String) As String
        Return str.Replace("０", "0").Replace("１", "1").Replace("２", "2").Replace("３", "3").Replace("４", "4").Replace("４", "4").Replace("５", "5").Replace("６", "6").Replace("７", "7").Replace("８", "8").Replace("９", "9")
    End Function

    '貼り付け制限
    Const WM_PASTE As Integer = &H302

    ''' <summary>
    ''' The debugger steps over this method, which runs for every window message the control
    ''' receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Dim TextCnt As Integer = 0
        Dim txtdata As String

        ' Only a paste message (WM_PASTE) with the IME disabled is screened. Any other message, or
        ' a paste with the IME enabled, goes straight to the base handler.
        If m.Msg = WM_PASTE AndAlso Me.ImeMode = Windows.Forms.ImeMode.Disable Then
            'PasteEvent
            If Convert.ToString(System.Windows.Forms.Clipboard.GetDataObject().GetData(DataFormats.Text)).Length > Me.MaxLength Then
                txtdata = Convert.ToString(System.Windows.Forms.Clipboard.GetDataObject().GetData(DataFormats.Text)).Substring(0, Me.MaxLength)
            Else
                txtdata = Convert.ToString(System.Windows.Forms.Clipboard.GetDataObject().GetData(DataFormats.Text))
            End If

            For TextCnt = 0 To txtdata.Length - 1
                Select Case txtdata.Chars(TextCnt)
                    '/* 0 ～ 9 数字 *****/
                    Case "0"c To "9"c

                        '/* a ～ z 半角英字 小文字のみ  *****/
                        '/* A ～ Z 半角英字 大文字のみ  *****/
                    Case "a"c To "z"c, "A"c To "Z"c

                        '/* 使用可能な半角記号 *****/
                    Case "!"c, """"c, "#"c, "$"c, "%"c, "&"c, "'"c, "("c, ")"c, "-"c, "="c, "^"c, "\"c, _
                     "|"c, "["c, "{"c, "]"c, "}"c, ";"c, "+"c, ":"c, "*"c, ","c, "<"c, "."c, ">"c, "/"c, "?"c, _
                     "_"c

                        '/* それ以外の文字（空白を除く）を含む場合は貼り付けない *****/
                    Case Else
                        ' A single character outside ASCII letters, digits, whitespace and the
                        ' listed symbols, such as "@" or a full-width character, returns without
                        ' calling the base handler, so the whole paste is dropped.
                        If Char.IsWhiteSpace(txtdata.Chars(TextCnt)) = False Then
                            Return
                        End If
                End Select

            Next
        End If

        MyBase.WndProc(m)
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Requires exactly Control, so Ctrl+Shift+A does not select all.
        If e.KeyCode = Keys.A AndAlso e.Modifiers = Keys.Control Then
            Me.SelectAll()               'ctrl + A 
        End If
        MyBase.OnKeyDown(e)
    End Sub

End Class
