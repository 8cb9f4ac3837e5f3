''' <summary>
''' Fills a question-sheet template from the abc resource with text typed on this form and passes
''' the result to Form5. Each button resets the shared test field to the template and inserts twenty
''' question texts. It then calls the six helper subs, which replace three answer markers per
''' question. Button1 then saves Form5's text box to a file the user picks, while Button4 only shows
''' Form5. The helpers rewrite test in place, so their output is correct only after a button has
''' reset it.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Shared working copy of the template. Every helper reads and rewrites it, and each click
    ''' reloads it first, so nothing from an earlier click carries over.
    ''' </summary>
    Dim test As String = My.Resources.abc
    ''' <summary>
    ''' Replaces every occurrence of 'a plus the question number with "A) " and the answer. Callers
    ''' pass an Integer, which becomes its decimal text, so a(3, "x") looks for 'a3. An empty answer
    ''' still removes the marker and leaves "A) " alone.
    ''' </summary>
    Sub a(ByVal soru As String, ByVal cevap As String)
        test = test.Replace("'a" & soru, "A) " & cevap)
    End Sub
    Sub b(ByVal soru As String, ByVal cevap As String)
        test = test.Replace("'b" & soru, "B) " & cevap)
    End Sub
    Sub c(ByVal soru As String, ByVal cevap As String)
        test = test.Replace("'c" & soru, "C) " & cevap)
    End Sub
    ''' <summary>
    ''' The x, y and z helpers label in reverse letter order: x writes C), y writes B) and z writes
    ''' A). In this file a, b and c get only numbers 1 to 9, and x, y and z get only 10 to 20.
    ''' </summary>
    Sub x(ByVal soru As String, ByVal cevap As String)
        test = test.Replace("'x" & soru, "C) " & cevap)
    End Sub
    Sub y(ByVal soru As String, ByVal cevap As String)
        test = test.Replace("'y" & soru, "B) " & cevap)
    End Sub
    Sub z(ByVal soru As String, ByVal cevap As String)
        test = test.Replace("'z" & soru, "A) " & cevap)
    End Sub
    ''' <summary>
    ''' Builds the filled sheet and saves it. These substitution steps match Button4's, so a change
    ''' to the markers or boxes must be made in both handlers.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        test = My.Resources.abc
        ' Boxes are not numbered in question order: for example, 'soru4 takes RichTextBox6 and
        ' 'soru6 takes RichTextBox4. Follow this table, not the box names, when editing.
        test = test.Replace("'soru1", RichTextBox1.Text)
        test = test.Replace("'soru2", RichTextBox2.Text)
        test = test.Replace("'soru3", RichTextBox3.Text)
        test = test.Replace("'soru4", RichTextBox6.Text)
        test = test.Replace("'soru5", RichTextBox5.Text)
        test = test.Replace("'soru6", RichTextBox4.Text)
        test = test.Replace("'soru7", RichTextBox8.Text)
        test = test.Replace("'soru8", RichTextBox10.Text)
        test = test.Replace("'soru9", RichTextBox9.Text)
        ' Each underscore marker ends with an underscore, so _soru01_ cannot match inside
        ' _soru010_, and the order of these lines does not change the result.
        test = test.Replace("_soru010_", RichTextBox7.Text)
        test = test.Replace("_soru01_", RichTextBox20.Text)
        test = test.Replace("_soru02_", RichTextBox14.Text)
        test = test.Replace("_soru03_", RichTextBox13.Text)
        test = test.Replace("_soru04_", RichTextBox18.Text)
        test = test.Replace("_soru05_", RichTextBox16.Text)
        test = test.Replace("_soru06_", RichTextBox12.Text)
        test = test.Replace("_soru07_", RichTextBox15.Text)
        test = test.Replace("_soru08_", RichTextBox19.Text)
        test = test.Replace("_soru09_", RichTextBox17.Text)
        test = test.Replace("_soru0_", RichTextBox11.Text)
        'soru1
        a(1, TextBox1.Text)
        ' Answer markers are replaced only after all question texts are in place. If a question
        ' was typed containing something like 'c1, these calls rewrite that text too.
        b(1, TextBox2.Text)
        c(1, TextBox4.Text)
        'soru2
        a(2, TextBox6.Text)
        b(2, TextBox7.Text)
        c(2, TextBox8.Text)
        'soru3
        a(3, TextBox11.Text)
        b(3, TextBox12.Text)
        c(3, TextBox13.Text)
        'soru4
        a(4, TextBox26.Text)
        b(4, TextBox27.Text)
        c(4, TextBox28.Text)
        'soru5
        a(5, TextBox21.Text)
        b(5, TextBox22.Text)
        c(5, TextBox23.Text)
        'soru6
        a(6, TextBox16.Text)
        b(6, TextBox17.Text)
        c(6, TextBox18.Text)
        'soru7
        a(7, TextBox36.Text)
        b(7, TextBox37.Text)
        c(7, TextBox38.Text)
        'soru8
        a(8, TextBox46.Text)
        b(8, TextBox47.Text)
        c(8, TextBox48.Text)
        'soru9
        a(9, TextBox41.Text)
        b(9, TextBox42.Text)
        c(9, TextBox43.Text)
        'soru010
        z(10, TextBox31.Text)
        y(10, TextBox32.Text)
        x(10, TextBox33.Text)
        'soru01
        z(11, TextBox96.Text)
        y(11, TextBox97.Text)
        x(11, TextBox98.Text)
        'soru02
        z(12, TextBox66.Text)
        y(12, TextBox67.Text)
        x(12, TextBox68.Text)
        'soru03
        z(13, TextBox61.Text)
        y(13, TextBox62.Text)
        x(13, TextBox63.Text)
        'soru04
        z(14, TextBox86.Text)
        y(14, TextBox87.Text)
        x(14, TextBox88.Text)
        'soru05
        z(15, TextBox76.Text)
        y(15, TextBox77.Text)
        x(15, TextBox78.Text)
        'soru06
        z(16, TextBox56.Text)
        y(16, TextBox57.Text)
        x(16, TextBox58.Text)
        'soru07
        z(17, TextBox71.Text)
        y(17, TextBox72.Text)
        x(17, TextBox73.Text)
        'soru08
        z(18, TextBox91.Text)
        y(18, TextBox92.Text)
        x(18, TextBox93.Text)
        'soru09
        z(19, TextBox81.Text)
        y(19, TextBox82.Text)
        x(19, TextBox83.Text)
        'soru0
        z(20, TextBox51.Text)
        y(20, TextBox52.Text)
        x(20, TextBox53.Text)

        ' Assigning Text loads test as plain text, so the font set just before it applies to the
        ' whole document.
        Form5.RichTextBox1.Font = New Font("Arial", 13, FontStyle.Regular)
        Form5.RichTextBox1.Text = test
        ' Form5 is shown and then hidden at once, so the save below works on its text box without
        ' the preview staying open.
        Form5.Show()
        Form5.Hide()
        Try
            Using savefile As New SaveFileDialog
                savefile.Title = "Sınavkopter - Kaydet"
                ' Whichever entry is chosen, the calls below write RTF. The filter only sets the
                ' extension of the file name.
                savefile.Filter = "Microsoft Word 2003 (*.doc)|*.doc|Microsoft Word 2007 ve Üstü (*.docx)|*.docx|Zengin Metin Belgesi (*.rtf)|*.rtf"
                If savefile.ShowDialog = DialogResult.OK Then
                    ' An existing file is replaced only once the new one is written beside it. Any
                    ' error from the dialog or the save ends in the message below, and nothing is
                    ' retried.
                    If System.IO.File.Exists(savefile.FileName) Then
                        Form5.RichTextBox1.SaveFile(savefile.FileName & ".tmp", RichTextBoxStreamType.RichText)
                        System.IO.File.Replace(savefile.FileName & ".tmp", savefile.FileName, Nothing)
                    Else
                        Form5.RichTextBox1.SaveFile(savefile.FileName, RichTextBoxStreamType.RichText)
                    End If
                End If
            End Using
        Catch ex As System.Exception
            ' The handler ends after this message. Form5 keeps the filled text, and the next click
            ' rebuilds it from the template anyway.
            MsgBox("Kaydetme Hatası - Tekrar Denemek Sorunu Çözebilir = " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Performs the same fill as Button1 but only shows Form5 as a preview; nothing is written to
    ''' disk.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        test = My.Resources.abc
        test = test.Replace("'soru1", RichTextBox1.Text)
        test = test.Replace("'soru2", RichTextBox2.Text)
        test = test.Replace("'soru3", RichTextBox3.Text)
        test = test.Replace("'soru4", RichTextBox6.Text)
        test = test.Replace("'soru5", RichTextBox5.Text)
        test = test.Replace("'soru6", RichTextBox4.Text)
        test = test.Replace("'soru7", RichTextBox8.Text)
        test = test.Replace("'soru8", RichTextBox10.Text)
        test = test.Replace("'soru9", RichTextBox9.Text)
        test = test.Replace("_soru010_", RichTextBox7.Text)
        test = test.Replace("_soru01_", RichTextBox20.Text)
        test = test.Replace("_soru02_", RichTextBox14.Text)
        test = test.Replace("_soru03_", RichTextBox13.Text)
        test = test.Replace("_soru04_", RichTextBox18.Text)
        test = test.Replace("_soru05_", RichTextBox16.Text)
        test = test.Replace("_soru06_", RichTextBox12.Text)
        test = test.Replace("_soru07_", RichTextBox15.Text)
        test = test.Replace("_soru08_", RichTextBox19.Text)
        test = test.Replace("_soru09_", RichTextBox17.Text)
        test = test.Replace("_soru0_", RichTextBox11.Text)
        'soru1
        a(1, TextBox1.Text)
        b(1, TextBox2.Text)
        c(1, TextBox4.Text)
        'soru2
        a(2, TextBox6.Text)
        b(2, TextBox7.Text)
        c(2, TextBox8.Text)
        'soru3
        a(3, TextBox11.Text)
        b(3, TextBox12.Text)
        c(3, TextBox13.Text)
        'soru4
        a(4, TextBox26.Text)
        b(4, TextBox27.Text)
        c(4, TextBox28.Text)
        'soru5
        a(5, TextBox21.Text)
        b(5, TextBox22.Text)
        c(5, TextBox23.Text)
        'soru6
        a(6, TextBox16.Text)
        b(6, TextBox17.Text)
        c(6, TextBox18.Text)
        'soru7
        a(7, TextBox36.Text)
        b(7, TextBox37.Text)
        c(7, TextBox38.Text)
        'soru8
        a(8, TextBox46.Text)
        b(8, TextBox47.Text)
        c(8, TextBox48.Text)
        'soru9
        a(9, TextBox41.Text)
        b(9, TextBox42.Text)
        c(9, TextBox43.Text)
        'soru010
        z(10, TextBox31.Text)
        y(10, TextBox32.Text)
        x(10, TextBox33.Text)
        'soru01
        z(11, TextBox96.Text)
        y(11, TextBox97.Text)
        x(11, TextBox98.Text)
        'soru02
        z(12, TextBox66.Text)
        y(12, TextBox67.Text)
        x(12, TextBox68.Text)
        'soru03
        z(13, TextBox61.Text)
        y(13, TextBox62.Text)
        x(13, TextBox63.Text)
        'soru04
        z(14, TextBox86.Text)
        y(14, TextBox87.Text)
        x(14, TextBox88.Text)
        'soru05
        z(15, TextBox76.Text)
        y(15, TextBox77.Text)
        x(15, TextBox78.Text)
        'soru06
        z(16, TextBox56.Text)
        y(16, TextBox57.Text)
        x(16, TextBox58.Text)
        'soru07
        z(17, TextBox71.Text)
        y(17, TextBox72.Text)
        x(17, TextBox73.Text)
        'soru08
        z(18, TextBox91.Text)
        y(18, TextBox92.Text)
        x(18, TextBox93.Text)
        'soru09
        z(19, TextBox81.Text)
        y(19, TextBox82.Text)
        x(19, TextBox83.Text)
        'soru0
        z(20, TextBox51.Text)
        y(20, TextBox52.Text)
        x(20, TextBox53.Text)
        ' Unlike Button1, which hides Form5 right after showing it, this handler leaves Form5
        ' visible.
        Form5.RichTextBox1.Font = New Font("Arial", 13, FontStyle.Regular)
        Form5.RichTextBox1.Text = test
        Form5.Show()
    End Sub

End Class
