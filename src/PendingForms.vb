' Empty stand-ins for the forms that Frmmain opens and that other open issues write. Each issue
' removes its own classes from here; the file goes when they are all written.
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
