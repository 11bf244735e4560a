' Simulates a small desktop in which each launcher button shows a group of controls and a matching
' close button hides the same group again. Form2_Load hides every such group at start, so the form
' opens with only the launchers, labels and panels visible. RichTextBox3 works as a command box:
' Button20 compares its whole text against fixed commands and either hides a launcher or replaces
' the text with a canned reply. RichTextBox1 is an editor whose text can be printed or previewed.
Imports System.Drawing.Printing

Public Class Form2
    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Opens the editor group, made up of the text box, its close button (Button2), print
    ''' (Button21) and preview (Button23). Button2_Click hides exactly these four controls.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        RichTextBox1.Show()
        Button2.Show()
        Button21.Show()
        Button23.Show()
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Every control listed here is shown again only by its own launcher. A new group added to the
    ''' form needs a Hide here and matching Show/Hide pairs, or it will be visible from the start.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()
        Button2.Hide()
        Label5.Hide()
        Button3.Hide()
        WebBrowser1.Hide()
        Button6.Hide()
        WebBrowser2.Hide()
        Button9.Hide()
        Button11.Hide()
        RichTextBox2.Hide()
        Button12.Hide()
        Button14.Hide()
        WebBrowser3.Hide()
        Label6.Hide()
        Label7.Hide()
        Label8.Hide()
        Label9.Hide()
        Button16.Hide()
        Button18.Hide()
        RichTextBox3.Hide()
        Button19.Hide()
        Button20.Hide()
        Button22.Hide()
        Button21.Hide()
        Button23.Hide()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        RichTextBox1.Hide()
        Button2.Hide()
        Button21.Hide()
        Button23.Hide()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Label5.Show()
        Button3.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Label5.Hide()
        Button3.Hide()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        WebBrowser1.Show()
        Button6.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        WebBrowser1.Hide()
        Button6.Hide()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        WebBrowser2.Show()
        Button9.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Button9.Hide()
        WebBrowser2.Hide()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Button11.Show()
        RichTextBox2.Show()
        Button12.Show()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Button11.Hide()
        RichTextBox2.Hide()
        Button12.Hide()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Button14.Hide()
        WebBrowser3.Hide()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Button14.Show()
        WebBrowser3.Show()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Label6.Show()
        Label7.Show()
        Label8.Show()
        Label9.Show()
        Button16.Show()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Label6.Hide()
        Label7.Hide()
        Label8.Hide()
        Label9.Hide()
        Button16.Hide()
    End Sub

    Private Sub RichTextBox3_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox3.TextChanged

    End Sub

    ''' <summary>
    ''' Opens the command box group. Button19 closes it, and Button20 runs the typed command.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Button18.Show()
        RichTextBox3.Show()
        Button19.Show()
        Button20.Show()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Button18.Hide()
        RichTextBox3.Hide()
        Button19.Hide()
        Button20.Hide()
    End Sub

    ''' <summary>
    ''' Each test compares the entire text, case-sensitively, so leading or trailing spaces, a
    ''' newline or extra words mean no match and the text stays as typed. The Ifs are independent
    ''' rather than ElseIf, so a reply is checked against every later command. None of the replies
    ''' equals a command, so at most one branch acts per click.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' Each "del" command hides a launcher (Button1, Button5, Button17 or Button8), and no
        ' handler in this form shows it again. A group that is already open stays open.
        If RichTextBox3.Text = "(trval = del = test.txt" Then
            Button1.Hide()
        End If
        If RichTextBox3.Text = "(trval = del = scratch.exe" Then
            Button5.Hide()
        End If
        If RichTextBox3.Text = "(trval = del = codemaker.bat" Then
            Button17.Hide()
        End If
        If RichTextBox3.Text = "(trval = del = google.wb" Then
            Button8.Hide()
        End If
        If RichTextBox3.Text = "(trval = chat = hi" Then
            RichTextBox3.Text = "Hello!"
        End If
        If RichTextBox3.Text = "(trval = chat = who are you" Then
            RichTextBox3.Text = "i am Your Computer"
        End If
        If RichTextBox3.Text = "(trval = start = mp3" Then
            RichTextBox3.Text = ".mp3 is not an supported file, sorry."
        End If
        ' Only these exact sums are answered, so "(calc 1+1" becomes "2", while "(calc 2+2"
        ' matches nothing and is left unchanged.
        If RichTextBox3.Text = "(calc 1+1" Then
            RichTextBox3.Text = "2"
        End If
        If RichTextBox3.Text = "(calc 110+19" Then
            RichTextBox3.Text = "129"
        End If
        If RichTextBox3.Text = "(calc 5+1" Then
            RichTextBox3.Text = "6"
        End If
        If RichTextBox3.Text = "(calc 300+300" Then
            RichTextBox3.Text = "600"
        End If
        If RichTextBox3.Text = "(calc 9+9" Then
            RichTextBox3.Text = "18"
        End If
        If RichTextBox3.Text = "(calc 99+99" Then
            RichTextBox3.Text = "198"
        End If
        If RichTextBox3.Text = "(trval = MD.txt" Then
            RichTextBox3.Text = "2"
        End If
        If RichTextBox3.Text = "crazycode.xml start" Then
            RichTextBox3.Text = "this is too harmfull to play."
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Labels 1 to 3 share this message. Label4 shows a different text.
        MsgBox("This is a systemfile so you cannot open this folder", vbCritical, "Information")
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        MsgBox("This is a systemfile so you cannot open this folder", vbCritical, "Information")
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        MsgBox("This is a systemfile so you cannot open this folder", vbCritical, "Information")
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        MsgBox("Already opened", vbCritical, "Information")
    End Sub

    ''' <summary>
    ''' Print sends the document straight to the printer without a dialog and raises PrintPage for
    ''' each page.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Draws the editor's text starting 100 units from the top-left corner in 21-point Arial.
    ''' HasMorePages is never set, so only one page prints, and text running past the page edge is
    ''' not carried onto another page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim drawFont As New Font("arial", 21, FontStyle.Regular)
        e.Graphics.DrawString(RichTextBox1.Text, drawFont, Brushes.Black, 100, 100)
        ' The font is created on every page event, so it is disposed here after drawing.
        drawFont.Dispose()
    End Sub

    Private Sub WebBrowser3_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser3.DocumentCompleted

    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' Opens the preview modally, so the form waits until the dialog is closed.
        PrintPreviewDialog1.ShowDialog()
    End Sub
End Class
