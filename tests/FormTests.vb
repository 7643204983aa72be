''' <summary>
''' Tests drive the main form's button through the shared default form instances and answer the
''' modal dialog from a timer, because ShowDialog blocks until the dialog closes. Answer fills the
''' dialog's box, then each test sets, closes or cancels it and checks the main box.
''' </summary>
Public Class FormTests

    Private ReadOnly main As Global.makeTBLhtml.makeTBLhtml = Global.makeTBLhtml.My.MyProject.Forms.makeTBLhtml

    'メイン画面のボタンで開いたダイアログに、表示されてから text を貼り付けて act で答える
    Private Function Answer(ByVal text As String, ByVal act As Action(Of Global.makeTBLhtml.frmSETbox)) As Global.makeTBLhtml.frmSETbox
        Dim dlg = Global.makeTBLhtml.My.MyProject.Forms.frmSETbox
        ' Polls every 50 ms because PerformClick below returns only after the dialog closes, so
        ' Tick must fire inside the dialog's modal loop.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If dlg.Visible Then
                                   ' Stopped before act so the answer runs once, even while the
                                   ' dialog stays visible.
                                   t.Stop()
                                   dlg.txthtml_child.Text = text
                                   act(dlg)
                               End If
                           End Sub
        main.Show()
        t.Start()
        main.cmdSETbox.PerformClick()
        Return dlg
    End Function

    Friend Class StartUp
        Inherits Global.makeTBLhtml.My.MyApplication
        ''' <summary>
        ''' Exposes the protected OnCreateMainForm so the test can compare the form the application
        ''' chooses as its main form.
        ''' </summary>
        Function MainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub StartMakesMainFormTheMainWindow()
        Assert.Same(main, New StartUp().MainWindow())
    End Sub

    <Fact>
    Sub OpenCentresDialogOverMainWindow()
        Dim top, left As Integer
        Dim dlg = Answer("", Sub(d)
                                 top = d.Top
                                 left = d.Left
                                 d.Close()
                             End Sub)
        ' The top-left corner must fall inside the main window far enough that the whole dialog
        ' fits over it.
        Assert.InRange(top, main.Top, main.Bottom - dlg.Height)
        Assert.InRange(left, main.Left, main.Right - dlg.Width)
    End Sub

    <Fact>
    Sub SetPutsTagsInMainBoxAndReplacesEarlierOnes()
        Answer("<table border=""1""><tr><td>a</td></tr></table>", Sub(d) d.cmdset.PerformClick())
        Assert.Equal("<table border=""1""><tr><td>a</td></tr></table>", main.txthtml.Text)
        Answer("<p>b</p>", Sub(d) d.cmdset.PerformClick())
        Assert.Equal("<p>b</p>", main.txthtml.Text)
    End Sub

    <Fact>
    Sub ClosingWithoutSetLeavesMainBoxAsItWas()
        Answer("<p>kept</p>", Sub(d) d.cmdset.PerformClick())
        Answer("<p>no</p>", Sub(d) d.Close())
        Assert.Equal("<p>kept</p>", main.txthtml.Text)
        Answer("<p>no</p>", Sub(d) d.cmdcancel.PerformClick())
        Assert.Equal("<p>kept</p>", main.txthtml.Text)
    End Sub
End Class
