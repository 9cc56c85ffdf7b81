''' <summary>
''' Shown by Form1 while it checks the database; Form1 sets Label1 and ProgressBar1 and closes it.
''' </summary>
Public Class ProgressBar
End Class
