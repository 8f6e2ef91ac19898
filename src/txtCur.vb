' Numeric text box that wraps Text1 and keeps the parsed value in cValue. On focus, the text is
' replaced with the plain value so it can be edited. KeyPress filters out anything but digits and
' one decimal separator. On validation, Selesai parses the text back into cValue and formats it
' again with sFormat. GetKoma works out the culture's decimal separator.
Imports System.ComponentModel

Public Class txtCur
    Friend Event TextChange()
    Friend Event TextValidated()
    Public Event KeyPress(ByVal KeyChar As Char)

    ''' <summary>
    ''' Grouped whole numbers by default. For example, 1234.4 shows as "1,234" in a culture that
    ''' groups with commas.
    ''' </summary>
    Private sFormat As String = "#,##0"
    Private cValue As Decimal
    Private iMaxLength As Byte
    ''' <summary>
    ''' Set on focus and cleared by Selesai, so the text is parsed only after the user has begun
    ''' editing.
    ''' </summary>
    Dim bBegin_Edit As Boolean = False

    Private Sub txtCur_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Text1.Width = Me.Width
        Text1.Height = Me.Height
    End Sub

    Private Sub Text1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.GotFocus
        Text1.Text = Delete_Thousand()
        Text1.SelectAll()
        bBegin_Edit = True
    End Sub

    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim sCurValue As String
        Dim KeyAscii As Integer
        Dim sKoma As String

        KeyAscii = Asc(e.KeyChar)
        sKoma = GetKoma()

        ' Lets through digits, the decimal separator, Backspace (8), Esc (27) and Enter (13).
        ' Setting KeyChar to Chr(0) cancels any other key.
        If IsNumeric(e.KeyChar) = False And e.KeyChar <> sKoma And KeyAscii <> 8 And KeyAscii <> 27 And KeyAscii <> 13 Then
            e.KeyChar = Chr(0)
        Else
            If KeyAscii <> 8 Then 'key=Backspace
                'Code Max Length
                sCurValue = Text1.Text
                ' A MaxLength of 0 means no limit. The check counts the whole current text, not
                ' what is left after replacing a selection.
                If Len(sCurValue) >= iMaxLength And iMaxLength <> 0 Then
                    e.KeyChar = Chr(0)
                Else
                    If Chr(KeyAscii) = sKoma Then
                        ' Rejects a second decimal separator.
                        If InStr(1, Text1.Text, sKoma, CompareMethod.Text) Then
                            e.KeyChar = Chr(0)
                        End If
                    End If
                End If
            End If
        End If
        ' Raised for every key, including cancelled ones, which arrive as Chr(0).
        RaiseEvent KeyPress(e.KeyChar)
    End Sub

    Private Sub Text1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.SizeChanged
        Me.Width = Text1.Width
        Me.Height = Text1.Height
    End Sub

    ''' <summary>
    ''' Also fires when CurValue or strFormat rewrites the text.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        RaiseEvent TextChange()
    End Sub

    Private Sub Text1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.Validated
        Call Selesai()
        RaiseEvent TextValidated()
    End Sub

    Public ReadOnly Property sText() As String
        Get
            sText = Text1.Text
        End Get
    End Property

    <DefaultValue(True)> Public Shadows Property Enabled() As Boolean
        Get
            Return Text1.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Text1.Enabled = Value
        End Set
    End Property

    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            MyBase.Font = Value
        End Set
    End Property

    Public Property Appearance() As BorderStyle
        Get
            Return Text1.BorderStyle
        End Get
        Set(ByVal Value As BorderStyle)
            Text1.BorderStyle = Value
        End Set
    End Property

    <DefaultValue(0)> Public Property CurValue() As Decimal
        Get
            Return cValue
        End Get
        Set(ByVal Value As Decimal)
            cValue = Value
            ' The display follows the new value at once.
            Text1.Text = Format(cValue, sFormat)
        End Set
    End Property

    <DefaultValue("#,##0")> Public Property strFormat() As String
        Get
            Return sFormat
        End Get
        Set(ByVal Value As String)
            sFormat = Value
            ' Changing the format reformats the stored value, not whatever the user has typed.
            Text1.Text = Format(cValue, sFormat)
        End Set
    End Property

    <DefaultValue(0)> Public Property MaxLength() As Byte
        Get
            Return iMaxLength
        End Get
        Set(ByVal Value As Byte)
            iMaxLength = Value
        End Set
    End Property
    Private Sub Selesai()
        If bBegin_Edit = True Then
            bBegin_Edit = False
            ' Blank text counts as zero.
            If Trim(Text1.Text) = "" Then
                cValue = 0
            Else
                ' CDec parses with the current culture; text that is not a number gives 0.
                Try
                    cValue = CDec(Text1.Text)
                Catch ex As InvalidCastException
                    cValue = 0
                End Try
            End If
            ' Setting the property formats the text again, so the next line repeats the same
            ' result.
            CurValue = cValue
            Text1.Text = Format(cValue, sFormat)
        End If
    End Sub

    Private Function Delete_Thousand() As String
        Dim CurVal As String
        Dim sPem As String
        Dim arrCur() As String
        Dim j As Byte
        Dim sKoma As String

        sKoma = GetKoma()
        ' No group separators and every stored decimal, so 1234.5 shows as "1234.5" for editing.
        CurVal = Format(cValue, "###0.############################")
        ' Splits on the decimal separator. A single element means the value has no fractional
        ' part.
        arrCur = Split(CurVal, sKoma)

        If UBound(arrCur) = 0 Then
            Delete_Thousand = CurVal
        Else
            ' Keeps the number of fraction digits so that PadLeft can restore the leading zeros
            ' that CDec drops. For example, "05" becomes 5 and then "05" again.
            j = Len(arrCur(1))
            sPem = arrCur(0) & sKoma & System.Math.Round(CDec(arrCur(1)), j).ToString.PadLeft(j, "0"c)
            Delete_Thousand = sPem
        End If
    End Function

    Private Function GetKoma() As String
        Dim sFormatKoma As String
        ' In a culture that groups with commas this gives "1,000", so the decimal separator is
        ' taken to be ".". Any other result, such as "1.000", gives ",".
        sFormatKoma = Format(1000, "#,###")
        If InStr(1, sFormatKoma, ",") Then
            GetKoma = "."
        Else
            GetKoma = ","
        End If
    End Function
End Class
