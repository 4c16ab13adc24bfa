''' <summary>
''' Declares a public class that adds no members or behaviour here.
''' </summary>
Public Class rptBarcode

End Class
