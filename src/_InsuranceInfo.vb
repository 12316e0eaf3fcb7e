''' <summary>
''' Holds a supplier's integer ID, name and integer status as settable properties, with no logic.
''' </summary>
Public Class _InsuranceInfo
    Public Property supplierId As Integer
    Public Property supplierName As String
    Public Property status As Integer
End Class
