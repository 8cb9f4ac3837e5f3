''' <summary>
''' Holds RichTextBox1, into which Form4's handlers load the built document text.
''' </summary>
Public Class Form5

End Class
