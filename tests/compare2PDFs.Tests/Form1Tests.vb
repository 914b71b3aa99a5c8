''' <summary>
''' Tests Form1 by clicking its buttons and menu items with PerformClick and then checking the
''' panes, labels and column widths. Modal work is driven from inside the form's own message loop by
''' a Windows Forms Timer: ClickAndAnswer uses it to answer file dialogs, and the Exit test uses it
''' while Application.Run blocks. AssertOpens and AssertFocusToggles take the left or right controls
''' as arguments, so each pair of tests runs the same checks on both sides.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartOpensTheTitledWindowWithNothingSelected()
        Using f As New Form1()
            ' Showing the form raises its Load event before the title and labels are checked.
            f.Show()
            Assert.Equal("Compare Two PDFs Side-by-Side", f.Text)
            Assert.Equal("Nothing", f.FileLabel1.Text)
            Assert.Equal("Nothing", f.FileLabel2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OpenPdf1ShowsTheChosenFileInTheLeftPane()
        Using f As New Form1()
            AssertOpens(f, f.openPDF1, f.OpenFileDialog1, f.AxAcroPDF1, f.FileLabel1)
        End Using
    End Sub

    <Fact>
    Public Sub OpenPdf2ShowsTheChosenFileInTheRightPane()
        Using f As New Form1()
            AssertOpens(f, f.openPDF2, f.OpenFileDialog2, f.AxAcroPDF2, f.FileLabel2)
        End Using
    End Sub

    <Fact>
    Public Sub FocusWindow1LeftTogglesAndTakesOverFromTheRight()
        Using f As New Form1()
            AssertFocusToggles(f, f.Window1LeftToolStripMenuItem, f.Window2RightToolStripMenuItem, {99.0F, 1.0F})
        End Using
    End Sub

    <Fact>
    Public Sub FocusWindow2RightTogglesAndTakesOverFromTheLeft()
        Using f As New Form1()
            AssertFocusToggles(f, f.Window2RightToolStripMenuItem, f.Window1LeftToolStripMenuItem, {1.0F, 99.0F})
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndEndsTheProgram()
        Dim f As New Form1()
        Dim closed As Boolean
        Dim t As New Timer() With {.Interval = 100}
        ' Application.Run blocks until the form closes, so the click runs on a tick inside that
        ' loop. The tick records whether Exit disposed the form, and then disposes it anyway so
        ' the loop always ends.
        AddHandler t.Tick, Sub()
                               t.Stop()
                               f.ExitToolStripMenuItem.PerformClick()
                               closed = f.IsDisposed
                               f.Dispose()
                           End Sub
        t.Start()
        Application.Run(f)
        Assert.True(closed)
    End Sub

    ' Clicks the button and answers the file dialog that it opens by its Open or Cancel button, as a user would.
    Private Shared Sub ClickAndAnswer(f As Form1, button As Button, accept As Boolean)
        Dim t As New Timer() With {.Interval = 100}
        ' The dialog's modal loop keeps pumping messages, so ticks still fire while PerformClick
        ' is blocked. Each tick looks for an open form other than f and clicks its accept or
        ' cancel button; until such a form appears, ticks keep coming.
        AddHandler t.Tick, Sub()
                               For Each o As Form In Application.OpenForms
                                   If o IsNot f Then
                                       t.Stop()
                                       Call If(accept, o.AcceptButton, o.CancelButton).PerformClick()
                                       Exit Sub
                                   End If
                               Next
                           End Sub
        t.Start()
        button.PerformClick()
        ' This runs only after the dialog has closed and the click has returned.
        t.Dispose()
    End Sub

    Private Shared Sub AssertOpens(f As Form1, button As Button, dialog As OpenFileDialog, pane As AxAcroPDFLib.AxAcroPDF, label As Label)
        Dim chosen = IO.Path.GetTempFileName()
        Dim other = IO.Path.GetTempFileName()
        f.Show()
        dialog.FileName = chosen
        ClickAndAnswer(f, button, True)
        Assert.Equal(chosen, pane.src)
        Assert.Equal(chosen, label.Text)
        ' A cancelled dialog must leave the pane and label on the earlier file, even though the
        ' dialog now holds a different name.
        dialog.FileName = other
        ClickAndAnswer(f, button, False)
        Assert.Equal(chosen, pane.src)
        Assert.Equal(chosen, label.Text)
        IO.File.Delete(chosen)
        IO.File.Delete(other)
    End Sub

    ' From 50/50 the item focuses its pane and is checked; clicked again, back to 50/50. With the other pane
    ' focused, the other item restores 50/50 and is left unchecked before this pane is focused.
    Private Shared Sub AssertFocusToggles(f As Form1, item As ToolStripMenuItem, other As ToolStripMenuItem, focused As Single())
        ' Widths are percentages. For example, focusing the left pane gives 99 and 1.
        Dim columns = f.TableLayoutPanel1.ColumnStyles
        item.PerformClick()
        Assert.Equal(focused, {columns(0).Width, columns(1).Width})
        Assert.True(item.Checked)
        item.PerformClick()
        Assert.Equal({50.0F, 50.0F}, {columns(0).Width, columns(1).Width})
        Assert.False(item.Checked)
        other.PerformClick()
        item.PerformClick()
        Assert.Equal(focused, {columns(0).Width, columns(1).Width})
        Assert.True(item.Checked)
        Assert.False(other.Checked)
    End Sub
End Class
