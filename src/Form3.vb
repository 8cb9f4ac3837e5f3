''' <summary>
''' Fills a question template held in a resource string and shows or saves the result. Each button
''' click reloads the template into the shared field test. It then replaces question tokens with
''' RichTextBox text and option tokens with TextBox text. The helpers a, b, c, d cover questions
''' 1–9, and z, y, x, o cover 10–20; z, y, x and o write the labels A), B), C) and D). The filled
''' text goes into Form5's RichTextBox1. Button1 then saves that box as RTF, while Button4 only
''' shows it.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Shared working buffer: every helper rewrites it in place, and both click handlers reload it
    ''' before filling, so this starting value is only used if a helper runs before any click.
    ''' </summary>
    Dim test As String = My.Resources.abcd 'TXT dosyasının içeriğinin stringe dönüştürülmesi

    ''' <summary>
    ''' String.Replace is a literal, all-occurrence substitution; for example a(1, "Paris") turns
    ''' every "'a1" into "A) Paris". Callers pass an Integer, which is implicitly converted to "1".
    ''' An empty cevap still leaves the "A) " label, and a missing token leaves test unchanged.
    ''' </summary>
    Sub a(ByVal soru As String, ByVal cevap As String) 'A Değiştirmeleri
        test = test.Replace("'a" & soru, "A) " & cevap)
    End Sub
    Sub b(ByVal soru As String, ByVal cevap As String) 'B Değiştirmeleri
        test = test.Replace("'b" & soru, "B) " & cevap)
    End Sub
    Sub c(ByVal soru As String, ByVal cevap As String) 'C Değiştirmeleri
        test = test.Replace("'c" & soru, "C) " & cevap)
    End Sub
    Sub d(ByVal soru As String, ByVal cevap As String) 'D Değiştirmeleri
        test = test.Replace("'d" & soru, "D) " & cevap)
    End Sub

    ''' <summary>
    ''' Questions 10–20 use their own letters (z, y, x, o) because a literal "'a1" would also match
    ''' the first three characters of "'a10". x writes the C) label, like c does.
    ''' </summary>
    Sub x(ByVal soru As String, ByVal cevap As String) 'C Değiştirmeleri
        test = test.Replace("'x" & soru, "C) " & cevap)
    End Sub

    Sub y(ByVal soru As String, ByVal cevap As String) 'B Değiştirmeleri
        test = test.Replace("'y" & soru, "B) " & cevap)
    End Sub

    Sub z(ByVal soru As String, ByVal cevap As String) 'A Değiştirmeleri
        test = test.Replace("'z" & soru, "A) " & cevap)
    End Sub

    Sub o(ByVal soru As String, ByVal cevap As String) 'D Değiştirmeleri
        test = test.Replace("'o" & soru, "D) " & cevap)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Reloading is required because Replace consumes the tokens; without it, a second click
        ' would find no tokens and keep the first click's answers.
        test = My.Resources.abcd 'Herşeyden önce dosya bunun içerisine oluyor

        ' Inserted text is itself searched by every later Replace, so a box containing a token
        ' such as 'a1 would be filled as well. The box-to-token pairing is not in numeric order
        ' (soru4 takes RichTextBox6), so follow these lines, not the control names.
        test = test.Replace("'soru1", RichTextBox1.Text) 'Metnin orijinalindeki ilk yere RichTextBox1 nin metnini gir
        test = test.Replace("'soru2", RichTextBox2.Text)
        test = test.Replace("'soru3", RichTextBox3.Text)
        test = test.Replace("'soru4", RichTextBox6.Text)
        test = test.Replace("'soru5", RichTextBox5.Text)
        test = test.Replace("'soru6", RichTextBox4.Text)
        test = test.Replace("'soru7", RichTextBox8.Text)
        test = test.Replace("'soru8", RichTextBox10.Text)
        test = test.Replace("'soru9", RichTextBox9.Text)
        ' The underscores bound both ends, so "_soru01_" cannot match inside "_soru010_" and the
        ' order of these lines does not matter.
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

        'Seçeneklerin Değiştirilmesi
        'Burada A,B,C,D ve  X,Y,Z şıklarının değişimi için aşağıdaki modül kullanılıyor. Değiştirilmek istenen diğer şıklara göre eklemeler yapılıyor.
        a(1, TextBox1.Text)
        ' As with the questions, pairings skip around, e.g. TextBox4 feeds C and TextBox3 feeds D
        ' for question 1; any remapping must be repeated in Button4_Click.
        b(1, TextBox2.Text)
        c(1, TextBox4.Text)
        d(1, TextBox3.Text)
        a(2, TextBox6.Text)
        b(2, TextBox7.Text)
        c(2, TextBox8.Text)
        d(2, TextBox9.Text)
        a(3, TextBox11.Text)
        b(3, TextBox12.Text)
        c(3, TextBox13.Text)
        d(3, TextBox14.Text)
        a(4, TextBox26.Text)
        b(4, TextBox27.Text)
        c(4, TextBox28.Text)
        d(4, TextBox29.Text)
        a(5, TextBox21.Text)
        b(5, TextBox22.Text)
        c(5, TextBox23.Text)
        d(5, TextBox24.Text)
        a(6, TextBox16.Text)
        b(6, TextBox17.Text)
        c(6, TextBox18.Text)
        d(6, TextBox19.Text)
        a(7, TextBox36.Text)
        b(7, TextBox37.Text)
        c(7, TextBox38.Text)
        d(7, TextBox39.Text)
        a(8, TextBox46.Text)
        b(8, TextBox47.Text)
        c(8, TextBox48.Text)
        d(8, TextBox49.Text)
        a(9, TextBox41.Text)
        b(9, TextBox42.Text)
        c(9, TextBox43.Text)
        d(9, TextBox44.Text)

        ' z, y, x and o map to A, B, C and D, in that call order for each question 10–20.
        z(10, TextBox31.Text)
        y(10, TextBox32.Text)
        x(10, TextBox33.Text)
        o(10, TextBox34.Text)
        z(11, TextBox96.Text)
        y(11, TextBox97.Text)
        x(11, TextBox98.Text)
        o(11, TextBox99.Text)
        z(12, TextBox66.Text)
        y(12, TextBox67.Text)
        x(12, TextBox68.Text)
        o(12, TextBox69.Text)
        z(13, TextBox61.Text)
        y(13, TextBox62.Text)
        x(13, TextBox63.Text)
        o(13, TextBox64.Text)
        z(14, TextBox86.Text)
        y(14, TextBox87.Text)
        x(14, TextBox88.Text)
        o(14, TextBox89.Text)
        z(15, TextBox76.Text)
        y(15, TextBox77.Text)
        x(15, TextBox78.Text)
        o(15, TextBox79.Text)
        z(16, TextBox56.Text)
        y(16, TextBox57.Text)
        x(16, TextBox58.Text)
        o(16, TextBox59.Text)
        z(17, TextBox71.Text)
        y(17, TextBox72.Text)
        x(17, TextBox73.Text)
        o(17, TextBox74.Text)
        z(18, TextBox91.Text)
        y(18, TextBox92.Text)
        x(18, TextBox93.Text)
        o(18, TextBox94.Text)
        z(19, TextBox81.Text)
        y(19, TextBox82.Text)
        x(19, TextBox83.Text)
        o(19, TextBox84.Text)
        z(20, TextBox51.Text)
        y(20, TextBox52.Text)
        x(20, TextBox53.Text)
        o(20, TextBox54.Text)


        'Form5 Önizleme Ekranı 
        Form5.RichTextBox1.Font = New Font("Arial", 13.0!, System.Drawing.FontStyle.Regular)
        ' Setting Text after the Font gives the whole preview Arial 13. The question boxes' .Text
        ' values are plain text, so their formatting is not carried over.
        Form5.RichTextBox1.Text = test
        Form5.Show()
        ' The preview is shown and then hidden at once, so Button1 ends with no preview window
        ' open, but Form5's box still holds the filled text for SaveFile.
        Form5.Hide()

        'Bölüm 2 Kayıt İşlemleri

        Try
            ' Using disposes the dialog even when saving throws.
            Using kaydet As New SaveFileDialog 'Kaydet
                kaydet.Title = "Sınavkopter - Kaydet"
                kaydet.Filter = "Microsoft Word 2003 (*.doc)|*.doc|Microsoft Word 2007 ve Üstü (*.docx)|*.docx|Zengin Metin Belgesi (*.rtf)|*.rtf"
                ' On Cancel nothing is written, though Form5 already holds the new text.
                If kaydet.ShowDialog = DialogResult.OK Then
                    If IO.File.Exists(kaydet.FileName) Then

                        ' The new file is written beside the old one and then takes its place, so a
                        ' failing SaveFile leaves the old file as it was.
                        ' RichText is written whatever extension the filter picks, so .doc and .docx
                        ' files hold RTF.
                        Form5.RichTextBox1.SaveFile(
                            kaydet.FileName & ".tmp", System.Windows.Forms.RichTextBoxStreamType.RichText)
                        ' Passing Nothing as the backup name keeps no copy of the old file. The
                        ' temporary name is the chosen path plus ".tmp", e.g. "exam.docx.tmp".
                        IO.File.Replace(kaydet.FileName & ".tmp", kaydet.FileName, Nothing)
                    Else

                        ' For a new path there is nothing to protect, so the file is written
                        ' directly.
                        Form5.RichTextBox1.SaveFile(
                            kaydet.FileName, System.Windows.Forms.RichTextBoxStreamType.RichText)
                    End If

                End If
            End Using

        Catch ex As Exception
            ' Any failure from the dialog, SaveFile or File.Replace ends up here. The user sees
            ' only the message, and test keeps its filled content.
            MsgBox("Kaydetme Hatası - Tekrar Denemek Sorunu Çözebilir = " & ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Same fill sequence as Button1_Click, so a change to any token or box mapping must be
        ' made in both handlers.
        test = My.Resources.abcd 'Herşeyden önce dosya bunun içerisine oluyor

        test = test.Replace("'soru1", RichTextBox1.Text) 'Metnin orijinalindeki ilk yere RichTextBox1 nin metnini gir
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

        'Seçeneklerin Değiştirilmesi
        'Burada A,B,C,D ve  X,Y,Z şıklarının değişimi için aşağıdaki modül kullanılıyor. Değiştirilmek istenen diğer şıklara göre eklemeler yapılıyor.
        a(1, TextBox1.Text)
        b(1, TextBox2.Text)
        c(1, TextBox4.Text)
        d(1, TextBox3.Text)
        a(2, TextBox6.Text)
        b(2, TextBox7.Text)
        c(2, TextBox8.Text)
        d(2, TextBox9.Text)
        a(3, TextBox11.Text)
        b(3, TextBox12.Text)
        c(3, TextBox13.Text)
        d(3, TextBox14.Text)
        a(4, TextBox26.Text)
        b(4, TextBox27.Text)
        c(4, TextBox28.Text)
        d(4, TextBox29.Text)
        a(5, TextBox21.Text)
        b(5, TextBox22.Text)
        c(5, TextBox23.Text)
        d(5, TextBox24.Text)
        a(6, TextBox16.Text)
        b(6, TextBox17.Text)
        c(6, TextBox18.Text)
        d(6, TextBox19.Text)
        a(7, TextBox36.Text)
        b(7, TextBox37.Text)
        c(7, TextBox38.Text)
        d(7, TextBox39.Text)
        a(8, TextBox46.Text)
        b(8, TextBox47.Text)
        c(8, TextBox48.Text)
        d(8, TextBox49.Text)
        a(9, TextBox41.Text)
        b(9, TextBox42.Text)
        c(9, TextBox43.Text)
        d(9, TextBox44.Text)

        z(10, TextBox31.Text)
        y(10, TextBox32.Text)
        x(10, TextBox33.Text)
        o(10, TextBox34.Text)
        z(11, TextBox96.Text)
        y(11, TextBox97.Text)
        x(11, TextBox98.Text)
        o(11, TextBox99.Text)
        z(12, TextBox66.Text)
        y(12, TextBox67.Text)
        x(12, TextBox68.Text)
        o(12, TextBox69.Text)
        z(13, TextBox61.Text)
        y(13, TextBox62.Text)
        x(13, TextBox63.Text)
        o(13, TextBox64.Text)
        z(14, TextBox86.Text)
        y(14, TextBox87.Text)
        x(14, TextBox88.Text)
        o(14, TextBox89.Text)
        z(15, TextBox76.Text)
        y(15, TextBox77.Text)
        x(15, TextBox78.Text)
        o(15, TextBox79.Text)
        z(16, TextBox56.Text)
        y(16, TextBox57.Text)
        x(16, TextBox58.Text)
        o(16, TextBox59.Text)
        z(17, TextBox71.Text)
        y(17, TextBox72.Text)
        x(17, TextBox73.Text)
        o(17, TextBox74.Text)
        z(18, TextBox91.Text)
        y(18, TextBox92.Text)
        x(18, TextBox93.Text)
        o(18, TextBox94.Text)
        z(19, TextBox81.Text)
        y(19, TextBox82.Text)
        x(19, TextBox83.Text)
        o(19, TextBox84.Text)
        z(20, TextBox51.Text)
        y(20, TextBox52.Text)
        x(20, TextBox53.Text)
        o(20, TextBox54.Text)


        'Form5 Önizleme Ekranı 
        Form5.RichTextBox1.Font = New Font("Arial", 13.0!, System.Drawing.FontStyle.Regular)
        Form5.RichTextBox1.Text = test
        ' Unlike Button1, the preview is left visible and nothing is saved.
        Form5.Show()
    End Sub
End Class
