''' <summary>
''' Önizle and Kaydet of the three exam builders, each opened as the main window opens it: Form2
''' (choices A-C), Form3 (A-D) and Form4 (A-E).
''' </summary>
Public Class ExamTests
    Implements IDisposable

    ''' <summary>Each builder's button on the main window, and how many choices it has.</summary>
    Public Shared ReadOnly Builders As New TheoryData(Of Integer, Integer) From {{1, 3}, {2, 4}, {3, 5}}

    ''' <summary>
    ''' A fresh, randomly named temp folder for each test instance, so Dispose deletes only this
    ''' test's files.
    ''' </summary>
    ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The windows are copied to a list first, because closing a window removes it from
        ' OpenForms while it is being enumerated.
        For Each window In Application.OpenForms.Cast(Of Form).ToList()
            window.Close()
        Next
        Directory.Delete(folder, True)
    End Sub

    Shared Function Open(builder As Integer) As Form
        ' These are the default instances that Form1's buttons show, so the test works on the same
        ' window a user would get.
        Dim forms = Global.Sınavkopter.My.MyProject.Forms
        forms.Form1.Show()
        DirectCast(Box(forms.Form1, "Button" & builder), Button).PerformClick()
        ' Dispose closes every window between tests, so the window just shown is the last one
        ' open.
        Return Application.OpenForms.Cast(Of Form).Last()
    End Function

    ''' <summary>
    ''' Types question 4 (RichTextBox6, TextBox26 on) and question 11 (RichTextBox20, TextBox96 on)
    ''' with their choices, and returns how each must read in the exam.
    ''' </summary>
    Shared Function Fill(builder As Form, choices As Integer) As String()
        Dim expected As New List(Of String)
        ' Each tuple holds the question number, the question box, the number of its first answer
        ' TextBox and the question text. With 5 choices, question 4 fills TextBox26 to TextBox30
        ' with cevap 4A to cevap 4E and expects "4) Dördüncü soru" followed by "A) cevap 4A"
        ' through "E) cevap 4E".
        For Each question In {(4, "RichTextBox6", 26, "Dördüncü soru"), (11, "RichTextBox20", 96, "On birinci soru")}
            Box(builder, question.Item2).Text = question.Item4
            Dim lines As New List(Of String) From {question.Item1 & ") " & question.Item4}
            For choice = 0 To choices - 1
                Dim answer = "cevap " & question.Item1 & "ABCDE"(choice)
                Box(builder, "TextBox" & (question.Item3 + choice)).Text = answer
                lines.Add("ABCDE"(choice) & ") " & answer)
            Next
            expected.Add(String.Join(vbLf, lines))
        Next
        Return expected.ToArray()
    End Function

    Shared Sub AssertExam(text As String, expected As String())
        ' Dropping CR lets the LF-joined expected lines match text whose lines end in CR LF.
        text = text.Replace(vbCr, "")
        For Each question In expected
            Assert.Contains(question, text)
        Next
        ' Fails if any placeholder is left: a quote before soru or an answer letter and a digit,
        ' or _soru, digits and an underscore.
        Assert.DoesNotMatch("'(soru|[a-eokxyz])\d|_soru\d*_", text)
    End Sub

    <Theory>
    <MemberData(NameOf(Builders))>
    Public Sub Preview_ShowsTheFilledExam(builder As Integer, choices As Integer)
        Dim form = Open(builder)
        Dim expected = Fill(form, choices)

        DirectCast(Box(form, "Button4"), Button).PerformClick()

        Dim preview = Global.Sınavkopter.My.MyProject.Forms.Form5
        Assert.True(preview.Visible)
        AssertExam(preview.RichTextBox1.Text, expected)
    End Sub

    <Theory>
    <MemberData(NameOf(Builders))>
    Public Sub Save_WritesTheExamAsRichText_ReplacingAnOldFile(builder As Integer, choices As Integer)
        Dim form = Open(builder)
        Dim expected = Fill(form, choices)
        Dim target = Path.Combine(folder, "sinav.rtf")
        ' An existing target sends the save through the .tmp-and-replace path and makes the dialog
        ' ask to overwrite, which Confirm answers.
        File.WriteAllText(target, "eski sınav")

        ClickAnswering(DirectCast(Box(form, "Button1"), Button), TypeAndPress(target, "Save"), Confirm)

        ' The file must be RTF from its first bytes.
        Assert.StartsWith("{\rtf", File.ReadAllText(target))
        Using saved As New RichTextBox
            saved.LoadFile(target, RichTextBoxStreamType.RichText)
            AssertExam(saved.Text, expected)
            Assert.DoesNotContain("eski", saved.Text)
        End Using
    End Sub

    <Theory>
    <MemberData(NameOf(Builders))>
    Public Sub Save_CancelWritesNothing_AndAFailedSaveShowsItsMessage(builder As Integer, choices As Integer)
        Dim form = Open(builder)
        Fill(form, choices)
        Dim kaydet = DirectCast(Box(form, "Button1"), Button)

        ' Cancelling must leave the folder empty, with no .tmp file either.
        ClickAnswering(kaydet, TypeAndPress(Path.Combine(folder, "iptal.rtf"), "Cancel"))
        Assert.Empty(Directory.GetFileSystemEntries(folder))

        Dim shown As New List(Of String)
        ' A 300-character name is over the 255-character file name limit, so the save fails and
        ' the Catch shows its message box.
        ClickAnswering(kaydet, TypeAndPress(Path.Combine(folder, New String("x"c, 300) & ".rtf"), "Save"), ReadMessage(shown))
        ' Some private string fields of the box may be null, so those are skipped.
        Assert.Contains(shown, Function(text) text IsNot Nothing AndAlso text.StartsWith("Kaydetme Hatası - Tekrar Denemek Sorunu Çözebilir = "))
        Assert.Empty(Directory.GetFileSystemEntries(folder))
    End Sub
End Class
