<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test parallelization is disabled by the assembly attribute, since each test opens real forms and
''' scans the process-wide Application.OpenForms.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartOpensForm1()
        Dim appType = GetType(Form1).Assembly.GetType("TeldaTia.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, True)
        ' Invoking OnCreateMainForm is what assigns MainForm, so it must run before the property
        ' is read; both members are nonpublic, hence the binding flags.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Using form = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
            Assert.IsType(Of Form1)(form)
            Assert.Equal("TALDEVAN Tanıtım v.1.0.0", form.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Button5", "TALDEVAN Ne Demektir?")>
    <InlineData("Button6", "Hakkımızda")>
    <InlineData("Button7", "Projelerimiz")>
    Public Sub MessageButtonShowsItsBox(button As String, caption As String)
        ' Stays Nothing unless a tick finds the caption, so the final assertion fails when no box
        ' appears.
        Dim shown As String = Nothing
        Using form As New Form1(), closer As New Timer With {.Interval = 200}
            ' Closes only the message box, found by its caption, so that the click returns.
            AddHandler closer.Tick, Sub()
                                        For Each dialog As Form In Application.OpenForms
                                            If dialog.Text = caption Then shown = dialog.Text : dialog.Close() : Exit For
                                        Next
                                    End Sub
            form.Show()
            ' This is a Windows Forms timer, so its ticks run on this thread inside the box's
            ' modal loop while PerformClick is still blocked.
            closer.Start()
            CType(form.Controls.Find(button, False)(0), Button).PerformClick()
        End Using
        Assert.Equal(caption, shown)
    End Sub

    <Theory>
    <InlineData("Button1")>
    <InlineData("Button2")>
    <InlineData("Button3")>
    <InlineData("Button4")>
    Public Sub LinkButtonReachesProcessStart(button As String)
        Using form As New Form1()
            form.Show()
            ' Mono here never hands an address to the shell, so Process.Start throws.
            Dim thrown = Assert.Throws(Of ComponentModel.Win32Exception)(Sub() CType(form.Controls.Find(button, False)(0), Button).PerformClick())
            ' Checking the trace keeps a Win32Exception from elsewhere in the handler from
            ' passing.
            Assert.Contains("Process.Start", thrown.StackTrace)
        End Using
    End Sub
End Class
