' Stand-ins for the maker's SmartOffice control library, which is not to be had:
' empty user controls with only what the forms use.
Namespace SmartOffice.SmartRefactoring

    Public Class U_Class
        Inherits System.Windows.Forms.UserControl
    End Class

End Namespace

Namespace SmartOffice.SmartFiles

    Public Class DataBasePicker
        Inherits System.Windows.Forms.UserControl
    End Class

End Namespace
