Public Class TablesMultiplication
    Dim ctlTab As TabControl

    Private Sub TabControl1_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        ' Get the tabcontrol 
        ctlTab = CType(sender, TabControl)

        Dim g As Graphics = e.Graphics           'pass Graphics object
        Dim tabName As String = ctlTab.TabPages(e.Index).Text     'pull out the text
        Dim x, y As Integer   'x and y coords
        Dim size As SizeF = g.MeasureString(tabName, ctlTab.Font)       'obtain the height/width of that string in the specified font in a SizeF
        x = e.Bounds.Left + 6    'set the x coord of the string to just inside the tab's left edge
        y = e.Bounds.Top + (e.Bounds.Height - size.Height) / 2   'center the text vertically in the tab

        g.DrawString(tabName, ctlTab.Font, Brushes.Black, x, y)  'draw the text


        ' Each time a tab header is painted, the sums on that tab get their colours reapplied.
        For Each c As Control In ctlTab.TabPages(e.Index).Controls
            If TypeOf c Is RichTextBox Then
                Dim rt As RichTextBox = CType(c, RichTextBox)
                Dim pos, i, strindex As Integer
                Dim delimiter() As Char = {" "}
                Dim words() As String
                ' Find returns -1 when the sign is missing, and only the first match is coloured.
                pos = rt.Find("x", RichTextBoxFinds.None)

                If pos >= 0 Then
                    rt.Select(pos, 1)
                    rt.SelectionColor = Color.Black
                End If
                pos = rt.Find("=", RichTextBoxFinds.None)
                If pos >= 0 Then
                    rt.Select(pos, 1)
                    rt.SelectionColor = Color.Black
                End If
                words = rt.Text.Split(delimiter)
                strindex = 0

                ' strindex follows the start of each word, assuming single spaces: a one-character
                ' word moves it by 2, a two-character word by 3. For "10 x 1 = 10" the words start
                ' at 0, 3, 5, 7 and 9.
                For i = 0 To UBound(words)
                    If Len(words(i)) = 2 Then
                        rt.Select(strindex, 1)
                        rt.SelectionColor = Color.Red
                        strindex = strindex + 3
                    ElseIf Len(words(i)) = 3 Then
                        rt.Select(strindex, 1)
                        rt.SelectionColor = Color.Green
                        rt.Select(strindex + 1, 1)
                        rt.SelectionColor = Color.Red
                        strindex = strindex + 4
                    Else
                        strindex = strindex + 2
                    End If
                Next
            End If
        Next

    End Sub


    Private Sub TablesMultiplication_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim screen_height As Double = Screen.PrimaryScreen.WorkingArea.Height
        Me.Left = 2
        ' Puts the form's bottom edge at the height of the primary screen's working area.
        Me.Top = screen_height - Me.Height

    End Sub
End Class
