''' <summary>
''' The sort settings that MainForm_old reads back when ShowDialog returns OK. The buttons set
''' DialogResult themselves.
''' </summary>
Public Class Properties

End Class
