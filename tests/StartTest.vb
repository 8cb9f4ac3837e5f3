<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTest
    ''' <summary>
    ''' Runs the program's own startup: its main window opens, and each of its buttons opens one
    ''' exam builder.
    ''' </summary>
    <Fact>
    Public Sub Start_MainWindowOpensEachExamBuilder()
        ' The application framework runs the program's real startup. Tests run one at a time
        ' because they share these default form instances.
        Dim app = Global.Sınavkopter.My.MyProject.Application
        Dim forms = Global.Sınavkopter.My.MyProject.Forms
        Dim opened As New List(Of String)
        ' The tick runs inside the message loop that Run starts, once the main window is up.
        ' Stopping the timer first makes it act only once.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim main = forms.Form1
                main.Button1.PerformClick()
                If forms.Form2.Visible Then opened.Add(forms.Form2.Text)
                main.Button2.PerformClick()
                If forms.Form3.Visible Then opened.Add(forms.Form3.Text)
                main.Button3.PerformClick()
                If forms.Form4.Visible Then opened.Add(forms.Form4.Text)
                forms.Form2.Close()
                forms.Form3.Close()
                forms.Form4.Close()
                ' Once every window is closed, Run returns and the assertion below can run.
                main.Close()
            End Sub
        timer.Start()
        app.Run(New String() {})
        timer.Dispose()

        Assert.Equal({"Sınavkopter - 3 Şıklı Sınav Oluşturucu", "Sınavkopter - 4 Şıklı Sınav Oluşturucu", "Sınavkopter - 5 Şıklı Sınav Oluşturucu"}, opened)
    End Sub
End Class
