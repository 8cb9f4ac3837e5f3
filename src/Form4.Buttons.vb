' Both button handlers build the same document. Each starts from the abcde string resource, puts
' question texts into its placeholders, passes each answer box's text with its question number to
' the one-letter helpers, and loads the result into Form5's rich text box. Button1 then keeps
' Form5 hidden and writes its contents to a file the user picks, while Button4 shows Form5
' instead. The shared field test carries the text between these steps, so each handler reloads it
' first. The two handlers repeat the same control-to-placeholder mapping, so any change to it must
' be made in both.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reloading the resource on every click brings back the placeholders an earlier click
        ' replaced, so the button can be pressed again after editing the boxes and the text is
        ' rebuilt from scratch.
        test = My.Resources.abcde
        'Sorular
        test = test.Replace("'soru1", RichTextBox1.Text)
        test = test.Replace("'soru2", RichTextBox2.Text)
        test = test.Replace("'soru3", RichTextBox3.Text)
        test = test.Replace("'soru4", RichTextBox6.Text)
        test = test.Replace("'soru5", RichTextBox5.Text)
        test = test.Replace("'soru6", RichTextBox4.Text)
        test = test.Replace("'soru7", RichTextBox8.Text)
        test = test.Replace("'soru8", RichTextBox10.Text)
        test = test.Replace("'soru9", RichTextBox9.Text)

        'Cevap sınıfı kodları başlıyor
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

        '1. sorunun cevapları
        a(1, TextBox1.Text)
        b(1, TextBox2.Text)
        c(1, TextBox4.Text)
        d(1, TextBox3.Text)
        f(1, TextBox5.Text)

        '2. sorunun cevapları
        a(2, TextBox6.Text)
        b(2, TextBox7.Text)
        c(2, TextBox8.Text)
        d(2, TextBox9.Text)
        f(2, TextBox10.Text)

        '3. sorunun cevapları
        a(3, TextBox11.Text)
        b(3, TextBox12.Text)
        c(3, TextBox13.Text)
        d(3, TextBox14.Text)
        f(3, TextBox15.Text)

        '4. sorunun cevapları
        a(4, TextBox26.Text)
        b(4, TextBox27.Text)
        c(4, TextBox28.Text)
        d(4, TextBox29.Text)
        f(4, TextBox30.Text)

        '5. sorunun cevapları
        a(5, TextBox21.Text)
        b(5, TextBox22.Text)
        c(5, TextBox23.Text)
        d(5, TextBox24.Text)
        f(5, TextBox25.Text)

        '6. sorunun cevapları
        a(6, TextBox16.Text)
        b(6, TextBox17.Text)
        c(6, TextBox18.Text)
        d(6, TextBox19.Text)
        f(6, TextBox20.Text)

        '7. sorunun cevapları
        a(7, TextBox36.Text)
        b(7, TextBox37.Text)
        c(7, TextBox38.Text)
        d(7, TextBox39.Text)
        f(7, TextBox40.Text)

        '8. sorunun cevapları
        a(8, TextBox46.Text)
        b(8, TextBox47.Text)
        c(8, TextBox48.Text)
        d(8, TextBox49.Text)
        f(8, TextBox50.Text)

        '9. sorunun cevapları
        a(9, TextBox41.Text)
        b(9, TextBox42.Text)
        c(9, TextBox43.Text)
        d(9, TextBox44.Text)
        f(9, TextBox45.Text)

        '10. sorunun cevapları
        z(10, TextBox31.Text)
        y(10, TextBox32.Text)
        x(10, TextBox33.Text)
        o(10, TextBox34.Text)
        k(10, TextBox35.Text)


        '11. sorunun cevapları
        z(11, TextBox96.Text)
        y(11, TextBox97.Text)
        x(11, TextBox98.Text)
        o(11, TextBox99.Text)
        k(11, TextBox100.Text)

        '12. sorunun cevapları
        z(12, TextBox66.Text)
        y(12, TextBox67.Text)
        x(12, TextBox68.Text)
        o(12, TextBox69.Text)
        k(12, TextBox70.Text)

        '13. sorunun cevapları
        z(13, TextBox61.Text)
        y(13, TextBox62.Text)
        x(13, TextBox63.Text)
        o(13, TextBox64.Text)
        k(13, TextBox65.Text)

        '14. sorunun cevapları
        z(14, TextBox86.Text)
        y(14, TextBox87.Text)
        x(14, TextBox88.Text)
        o(14, TextBox89.Text)
        k(14, TextBox90.Text)

        '15. sorunun cevapları
        z(15, TextBox76.Text)
        y(15, TextBox77.Text)
        x(15, TextBox78.Text)
        o(15, TextBox79.Text)
        k(15, TextBox80.Text)

        '16. sorunun cevapları
        z(16, TextBox56.Text)
        y(16, TextBox57.Text)
        x(16, TextBox58.Text)
        o(16, TextBox59.Text)
        k(16, TextBox60.Text)

        '17. sorunun cevapları
        z(17, TextBox71.Text)
        y(17, TextBox72.Text)
        x(17, TextBox73.Text)
        o(17, TextBox74.Text)
        k(17, TextBox75.Text)

        '18. sorunun cevapları
        z(18, TextBox91.Text)
        y(18, TextBox92.Text)
        x(18, TextBox93.Text)
        o(18, TextBox94.Text)
        k(18, TextBox95.Text)

        '19. sorunun cevapları
        z(19, TextBox81.Text)
        y(19, TextBox82.Text)
        x(19, TextBox83.Text)
        o(19, TextBox84.Text)
        k(19, TextBox85.Text)

        '20. sorunun cevapları
        z(20, TextBox51.Text)
        y(20, TextBox52.Text)
        x(20, TextBox53.Text)
        o(20, TextBox54.Text)
        k(20, TextBox55.Text)

        ' Form5 is reached through its default instance, so this is the same RichTextBox1 that the
        ' save below writes out. The font is set before the built text is loaded into it.
        Form5.RichTextBox1.Font = New System.Drawing.Font("Arial", 13, FontStyle.Regular)
        Form5.RichTextBox1.Text = test
        ' Showing and at once hiding Form5 gets its window created without leaving it on screen;
        ' Button4 shows it and leaves it visible.
        Form5.Show()
        Form5.Hide()


        Try
            ' The Using block disposes the dialog even when an exception jumps to the Catch.
            Using kayitkutusu As New SaveFileDialog
                kayitkutusu.Title = "Sınavkopter - Kaydet"
                ' Whichever of the three filters is picked, the SaveFile calls below pass
                ' RichTextBoxStreamType.RichText, so a file named .doc or .docx still holds RTF
                ' content.
                kayitkutusu.Filter = "Microsoft Word 2003 (*.doc)|*.doc|Microsoft Word 2007 ve Üstü (*.docx)|*.docx|Zengin Metin Belgesi (*.rtf)|*.rtf"

                ' Cancelling the dialog writes nothing, and Form5 is left holding the built text
                ' while hidden.
                If kayitkutusu.ShowDialog = Windows.Forms.DialogResult.OK Then

                    If IO.File.Exists(kayitkutusu.FileName) Then

                        ' An existing file is replaced only after the new one is written beside it,
                        ' so if the save fails the old file stays.
                        Form5.RichTextBox1.SaveFile(kayitkutusu.FileName & ".tmp", RichTextBoxStreamType.RichText)
                        ' Passing Nothing as the backup name keeps no copy of the old file. The
                        ' temporary name is the target plus .tmp, which puts it in the same
                        ' folder, and File.Replace needs both files on one volume.
                        IO.File.Replace(kayitkutusu.FileName & ".tmp", kayitkutusu.FileName, Nothing)
                    Else
                        ' A name that does not exist yet is written directly, since there is no
                        ' old file to keep.
                        Form5.RichTextBox1.SaveFile(kayitkutusu.FileName, RichTextBoxStreamType.RichText)

                    End If
                End If
            End Using
        Catch ex As Exception
            ' Any failure from the dialog, the replace or the write ends up here, with the
            ' exception message shown.
            MsgBox("Kaydetme Hatası - Tekrar Denemek Sorunu Çözebilir = " + ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Builds the same text as Button1 through identical steps but only displays it; nothing is
    ''' saved here.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        test = My.Resources.abcde
        'Sorular
        test = test.Replace("'soru1", RichTextBox1.Text)
        test = test.Replace("'soru2", RichTextBox2.Text)
        test = test.Replace("'soru3", RichTextBox3.Text)
        test = test.Replace("'soru4", RichTextBox6.Text)
        test = test.Replace("'soru5", RichTextBox5.Text)
        test = test.Replace("'soru6", RichTextBox4.Text)
        test = test.Replace("'soru7", RichTextBox8.Text)
        test = test.Replace("'soru8", RichTextBox10.Text)
        test = test.Replace("'soru9", RichTextBox9.Text)

        'Cevap sınıfı kodları başlıyor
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

        '1. sorunun cevapları
        a(1, TextBox1.Text)
        b(1, TextBox2.Text)
        c(1, TextBox4.Text)
        d(1, TextBox3.Text)
        f(1, TextBox5.Text)

        '2. sorunun cevapları
        a(2, TextBox6.Text)
        b(2, TextBox7.Text)
        c(2, TextBox8.Text)
        d(2, TextBox9.Text)
        f(2, TextBox10.Text)

        '3. sorunun cevapları
        a(3, TextBox11.Text)
        b(3, TextBox12.Text)
        c(3, TextBox13.Text)
        d(3, TextBox14.Text)
        f(3, TextBox15.Text)

        '4. sorunun cevapları
        a(4, TextBox26.Text)
        b(4, TextBox27.Text)
        c(4, TextBox28.Text)
        d(4, TextBox29.Text)
        f(4, TextBox30.Text)

        '5. sorunun cevapları
        a(5, TextBox21.Text)
        b(5, TextBox22.Text)
        c(5, TextBox23.Text)
        d(5, TextBox24.Text)
        f(5, TextBox25.Text)

        '6. sorunun cevapları
        a(6, TextBox16.Text)
        b(6, TextBox17.Text)
        c(6, TextBox18.Text)
        d(6, TextBox19.Text)
        f(6, TextBox20.Text)

        '7. sorunun cevapları
        a(7, TextBox36.Text)
        b(7, TextBox37.Text)
        c(7, TextBox38.Text)
        d(7, TextBox39.Text)
        f(7, TextBox40.Text)

        '8. sorunun cevapları
        a(8, TextBox46.Text)
        b(8, TextBox47.Text)
        c(8, TextBox48.Text)
        d(8, TextBox49.Text)
        f(8, TextBox50.Text)

        '9. sorunun cevapları
        a(9, TextBox41.Text)
        b(9, TextBox42.Text)
        c(9, TextBox43.Text)
        d(9, TextBox44.Text)
        f(9, TextBox45.Text)

        '10. sorunun cevapları
        z(10, TextBox31.Text)
        y(10, TextBox32.Text)
        x(10, TextBox33.Text)
        o(10, TextBox34.Text)
        k(10, TextBox35.Text)


        '11. sorunun cevapları
        z(11, TextBox96.Text)
        y(11, TextBox97.Text)
        x(11, TextBox98.Text)
        o(11, TextBox99.Text)
        k(11, TextBox100.Text)

        '12. sorunun cevapları
        z(12, TextBox66.Text)
        y(12, TextBox67.Text)
        x(12, TextBox68.Text)
        o(12, TextBox69.Text)
        k(12, TextBox70.Text)

        '13. sorunun cevapları
        z(13, TextBox61.Text)
        y(13, TextBox62.Text)
        x(13, TextBox63.Text)
        o(13, TextBox64.Text)
        k(13, TextBox65.Text)

        '14. sorunun cevapları
        z(14, TextBox86.Text)
        y(14, TextBox87.Text)
        x(14, TextBox88.Text)
        o(14, TextBox89.Text)
        k(14, TextBox90.Text)

        '15. sorunun cevapları
        z(15, TextBox76.Text)
        y(15, TextBox77.Text)
        x(15, TextBox78.Text)
        o(15, TextBox79.Text)
        k(15, TextBox80.Text)

        '16. sorunun cevapları
        z(16, TextBox56.Text)
        y(16, TextBox57.Text)
        x(16, TextBox58.Text)
        o(16, TextBox59.Text)
        k(16, TextBox60.Text)

        '17. sorunun cevapları
        z(17, TextBox71.Text)
        y(17, TextBox72.Text)
        x(17, TextBox73.Text)
        o(17, TextBox74.Text)
        k(17, TextBox75.Text)

        '18. sorunun cevapları
        z(18, TextBox91.Text)
        y(18, TextBox92.Text)
        x(18, TextBox93.Text)
        o(18, TextBox94.Text)
        k(18, TextBox95.Text)

        '19. sorunun cevapları
        z(19, TextBox81.Text)
        y(19, TextBox82.Text)
        x(19, TextBox83.Text)
        o(19, TextBox84.Text)
        k(19, TextBox85.Text)

        '20. sorunun cevapları
        z(20, TextBox51.Text)
        y(20, TextBox52.Text)
        x(20, TextBox53.Text)
        o(20, TextBox54.Text)
        k(20, TextBox55.Text)

        ' Unlike Button1, Form5 stays visible after Show, so the user sees the result in the
        ' window directly.
        Form5.RichTextBox1.Font = New System.Drawing.Font("Arial", 13, FontStyle.Regular)
        Form5.RichTextBox1.Text = test
        Form5.Show()

    End Sub
End Class
