' Connection values typed in Form1, read by Form2, Form3 and CrFile.dsn.
Module vGlobal
    Public Server As String
    Public Instance As String
    Public User As String
    Public Password As String
    Public Database As String
End Module
