Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
