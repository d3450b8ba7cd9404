''' <summary>
''' Custom-draws each tab caption of TabControl1, and on every paint also recolors any RichTextBox
''' on that tab's page: the first "+" and "=" turn black and the first digit of each two-character
''' token turns red. On load, the form is placed at the lower-left of the primary screen.
''' </summary>
Public Class TablesAddition
    Dim index1 As Integer
    Dim ctlTab As TabControl

    Private Sub TabControl1_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        ctlTab = CType(sender, TabControl)
        index1 = e.Index
        Dim g As Graphics = e.Graphics
        Dim sPage As String = ctlTab.TabPages(e.Index).Text
        Dim szPage As SizeF = g.MeasureString(sPage, ctlTab.Font)
        Dim xPage As Integer = e.Bounds.Left + 6
        ' The caption is centered vertically within the tab bounds.
        Dim yPage As Integer = e.Bounds.Top + (e.Bounds.Height - szPage.Height) / 2
        g.DrawString(sPage, ctlTab.Font, Brushes.Black, xPage, yPage)

        For Each ctl As Control In ctlTab.TabPages(e.Index).Controls
            ' Apply only to RichTextBoxes
            If TypeOf ctl Is RichTextBox Then
                Dim rTb As RichTextBox = CType(ctl, RichTextBox)

                ' Select text.
                Dim start As Integer
                Dim separator As Char = " "c
                ' Find returns only the first match, so later operators keep their color.
                start = rTb.Find("+", RichTextBoxFinds.None)
                If start >= 0 Then
                    rTb.Select(start, 1)
                    rTb.SelectionColor = Color.Black
                End If
                start = rTb.Find("=", RichTextBoxFinds.None)
                If start >= 0 Then
                    rTb.Select(start, 1)
                    rTb.SelectionColor = Color.Black
                End If
                Dim txt() As String = rTb.Text.Split(separator)

                ' The offset assumes single spaces between tokens. For "7 + 12 = 19", the offsets
                ' run 0, 2, 4, 7, 9, so the characters at 4 and 9 turn red.
                Dim offset As Integer = 0
                For i = 0 To UBound(txt)
                    If Len(txt(i)) = 2 Then
                        rTb.Select(offset, 1)
                        rTb.SelectionColor = Color.Red
                        offset = offset + 3
                    Else
                        offset = offset + 2
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub TablesAddition_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Left = 2
        ' The bottom edge meets the bottom of the working area.
        Me.Top = Screen.PrimaryScreen.WorkingArea.Bottom - Me.Height

    End Sub
End Class
