''' <summary>
''' Adds nothing; every control and behavior comes from evroNor.frmCadastro.
''' </summary>
Public Class Form2
    Inherits evroNor.frmCadastro

End Class
