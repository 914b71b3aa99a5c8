''' <summary>
''' Shows two PDF files side by side in two Acrobat viewer controls that sit in the two columns of
''' TableLayoutPanel1. Each open button runs its own file dialog and, on OK, loads the chosen path
''' into its viewer and shows the path in the matching label. Two menu items switch the column
''' widths between an even 50/50 split and a 99/1 split that favours one viewer, and Exit closes the
''' form.
''' </summary>
Public Class Form1
    Public Sub New()
        Me.InitializeComponent()

    End Sub

    Private Sub ClearButton1_Click(sender As Object, e As EventArgs)

        AxAcroPDF1.src = Nothing
    End Sub

    Private Sub ClearButton2_Click(sender As Object, e As EventArgs)

        AxAcroPDF2.src = ""

    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    Private Sub OpenFileDialog2_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk

    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub openPDF1_Click(sender As Object, e As EventArgs) Handles openPDF1.Click
        ' If the dialog is cancelled, the viewer and label keep whatever they showed before.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            AxAcroPDF1.src = OpenFileDialog1.FileName
            FileLabel1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub openPDF2_Click(sender As Object, e As EventArgs) Handles openPDF2.Click
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
            AxAcroPDF2.src = OpenFileDialog2.FileName
            FileLabel2.Text = OpenFileDialog2.FileName
        End If
    End Sub

    Private Sub FullScreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FullScreenToolStripMenuItem.Click


    End Sub
    Private Sub Window1LeftToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Window1LeftToolStripMenuItem.Click
        ' This toggles. From 50/50 it goes to 99/1, and from 99/1 it goes back to 50/50. If the
        ' right column is widened (1/99), the second test makes it take the first branch.
        If TableLayoutPanel1.ColumnStyles(0).Width = 50 Or
            TableLayoutPanel1.ColumnStyles(1).Width > 50 Then
            If TableLayoutPanel1.ColumnStyles(1).Width > 50 Then
                ' The right-hand handler first sees 1/99 and resets to 50/50. This handler then
                ' sets 99/1, so 1/99 becomes 99/1 in one click.
                Window2RightToolStripMenuItem.PerformClick()
            End If

            TableLayoutPanel1.ColumnStyles(0).Width = 99
            TableLayoutPanel1.ColumnStyles(1).Width = 1

        Else
            TableLayoutPanel1.ColumnStyles(0).Width = 50
            TableLayoutPanel1.ColumnStyles(1).Width = 50

        End If

    End Sub

    Private Sub Window2RightToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Window2RightToolStripMenuItem.Click
        ' This mirrors the left-hand toggle. It goes from 50/50 to 1/99 and from 1/99 back to
        ' 50/50, and 99/1 is routed into the first branch.
        If TableLayoutPanel1.ColumnStyles(1).Width = 50 Or
            TableLayoutPanel1.ColumnStyles(0).Width > 50 Then
            If TableLayoutPanel1.ColumnStyles(0).Width > 50 Then
                ' Starting from 99/1, the left-hand handler resets to 50/50, and then the lines
                ' below set 1/99.
                Window1LeftToolStripMenuItem.PerformClick()
            End If
            TableLayoutPanel1.ColumnStyles(1).Width = 99
            TableLayoutPanel1.ColumnStyles(0).Width = 1

        Else
            TableLayoutPanel1.ColumnStyles(0).Width = 50
            TableLayoutPanel1.ColumnStyles(1).Width = 50

        End If
    End Sub

    Private Sub AxAcroPDF2_OnError(sender As Object, e As EventArgs) Handles AxAcroPDF2.OnError

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AxAcroPDF1_OnError(sender As Object, e As EventArgs) Handles AxAcroPDF1.OnError

    End Sub

    Private Sub CloseButton2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub AddStickyNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddStickyNoteToolStripMenuItem.Click


    End Sub


End Class
