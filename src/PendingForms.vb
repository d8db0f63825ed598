' Empty stand-ins for the forms that Frmmain opens and that other open issues write. Each issue
' removes its own classes from here; the file goes when they are all written.
Public Class frmS1E1
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E10
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E11
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E12
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E13
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E14
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E15
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E16
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E17
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E18
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E19
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E2
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E20
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E21
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E22
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E3
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E4
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E5
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E6
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E7
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E8
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS1E9
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS2E1
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS2E2
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS2E3
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS2E4
    Inherits System.Windows.Forms.Form
End Class
Public Class frmS2E6
    Inherits System.Windows.Forms.Form
End Class
Public Class frmashley
    Inherits System.Windows.Forms.Form
End Class
Public Class frmbrad
    Inherits System.Windows.Forms.Form
End Class
Public Class frmdaniel
    Inherits System.Windows.Forms.Form
End Class
Public Class frmemily
    Inherits System.Windows.Forms.Form
End Class
Public Class frmgerald
    Inherits System.Windows.Forms.Form
End Class
Public Class frmkenneth
    Inherits System.Windows.Forms.Form
End Class
Public Class frmlennie
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmatchdirectors
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmatchmorse1
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmatchmorse2
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmatchmorse3
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmatchproducers
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmatchquotes1
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmatchquotes2
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmatchquotes3
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmatchwriters
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmichael
    Inherits System.Windows.Forms.Form
End Class
Public Class frmmorales
    Inherits System.Windows.Forms.Form
End Class
Public Class frmquote1
    Inherits System.Windows.Forms.Form
End Class
Public Class frmquote2
    Inherits System.Windows.Forms.Form
End Class
Public Class frmskeet
    Inherits System.Windows.Forms.Form
End Class
Public Class frmstern
    Inherits System.Windows.Forms.Form
End Class
Public Class frmsweeney
    Inherits System.Windows.Forms.Form
End Class
