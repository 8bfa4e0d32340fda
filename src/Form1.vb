''' <summary>
''' Each button on the form runs one fixed action, and no state is shared between them: three show
''' Turkish informational text in an OK-only message box whose title names the topic, and four pass
''' a fixed web address to Process.Start so that the system opens it.
''' </summary>
Public Class Form1

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' MsgBox blocks until the user presses OK, the third argument sets the dialog title, and
        ' the returned result is ignored.
        MsgBox("TALDEVAN CalreRex Productions anlamına gelmektedir", MsgBoxStyle.OkOnly, "TALDEVAN Ne Demektir?")
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        MsgBox("CalreRex Productions 2015 yılında Deniz Kaya tarafından kurulmuştur.İlk yılında sadece youtube ile ilgilenen Deniz,daha sonra Yazılımcılığada geçti.Şu ana kadar 11 proje yapan TALDEVAN daha yeni projeler üretmeye devam ediyor", MsgBoxStyle.OkOnly, "Hakkımızda")
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        MsgBox("Program yazılımında:Olimpus Explorer,TALDEVAN Hesap Makinesi,TALDEVAN Harita,TALDEVAN Tanıtım.Web Yazılımcılığında:ForumKing,KingSS Wiki,Zoowar,Deniz Kaya Blog.Youtube'da:Deniz Kaya,CalreRex Productions,Teknoloji Tadında", MsgBoxStyle.OkOnly, "Projelerimiz")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The address has no scheme, so opening it depends on the shell resolving it to a handler
        ' such as the default browser; the returned Process is discarded.
        Process.Start("www.youtube.com/c/examplechannel")
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Process.Start("www.facebook.com/example-page/?fref=ts")
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Process.Start("www.twitter.com/example_user")
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' No handler here catches exceptions, so if Process.Start fails to launch the address, the
        ' exception propagates out of the click event.
        Process.Start("www.blog.example")
    End Sub
End Class
