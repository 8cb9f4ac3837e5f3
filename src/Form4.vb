Partial Class Form4
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox14 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox15 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox16 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox17 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox18 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox19 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox20 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

    ''' <summary>
    ''' Holds the working question text. It must be assigned before any sub below runs; while it is
    ''' still Nothing, Replace throws a NullReferenceException.
    ''' </summary>
    Dim test As String
    ''' <summary>
    ''' Replaces every marker made of "'a" plus key a with "A) " and answer text b, so key 3 turns
    ''' "'a3" into "A) " &amp; b. Matching is ordinal and case-sensitive. Key "1" also matches the
    ''' start of "'a12", leaving "A) " &amp; b &amp; "2", so callers must pass longer keys before
    ''' their prefixes. A Nothing key leaves the bare "'a", which hits every A marker. A Nothing b
    ''' prints only "A) ".
    ''' </summary>
    Public Sub a(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'a" & a, "A) " & b)

    End Sub
    ''' <summary>
    ''' Same rules as a, for "'b" markers. Inserted answer text is not protected: if b contains
    ''' another marker, a later call replaces that too.
    ''' </summary>
    Public Sub b(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'b" & a, "B) " & b)

    End Sub
    Public Sub c(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'c" & a, "C) " & b)

    End Sub
    Public Sub d(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'d" & a, "D) " & b)

    End Sub
    ''' <summary>
    ''' Handles "'e" markers, not "'f", even though the sub is named f.
    ''' </summary>
    Public Sub f(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'e" & a, "E) " & b)

    End Sub

    ''' <summary>
    ''' The x, y, z, o and k markers form the shuffled set: z prints A, y prints B, x prints C, o
    ''' prints D and k prints E. The matching rules of a apply here too.
    ''' </summary>
    Public Sub x(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'x" & a, "C) " & b)

    End Sub
    Public Sub y(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'y" & a, "B) " & b)

    End Sub
    Public Sub z(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'z" & a, "A) " & b)

    End Sub
    Public Sub o(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'o" & a, "D) " & b)

    End Sub
    Public Sub k(ByVal a As [String], ByVal b As [String])
        test = test.Replace("'k" & a, "E) " & b)

    End Sub
End Class
