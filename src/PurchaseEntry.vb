''' <summary>
''' Carries one purchase entry as eleven auto-implemented String properties with no validation or
''' logic, so dates and amounts stay as text that callers must parse.
''' </summary>
Public Class PurchaseEntry
    Public Property pim_id As String
    Public Property pim_sup_id As String
    Public Property pim_pur_invno As String
    Public Property pim_inv_date As String
    Public Property pim_rec_date As String
    Public Property pim_pur_amt As String
    Public Property pim_pur_status As String
    Public Property pim_pur_notes As String
    Public Property pim_pur_userid As String
    Public Property BranchComId As String
    Public Property BranchLocId As String
End Class
