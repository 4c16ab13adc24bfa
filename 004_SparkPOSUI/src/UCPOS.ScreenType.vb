' Nests an enum with AddNew and Edit values in this DevExpress user control.
Partial Public Class UCPOS
    Inherits DevExpress.XtraEditors.XtraUserControl
    
    Enum ScreenType
        AddNew
        Edit
    End Enum


End Class
