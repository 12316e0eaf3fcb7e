''' <summary>
''' Holds one client record as plain auto-properties: text fields for identity, contact, vehicle,
''' insurance, file, court, agent and other details, three Date fields, an Integer active flag and
''' Integer ids. There is no validation or logic, so unset Date fields keep Date.MinValue and unset
''' strings stay Nothing.
''' </summary>
Public Class ClientInfo

    Public Property dcm_id As Integer

    Public Property dcm_code As String

    Public Property dcm_name As String

    Public Property dcm_ic As String

    Public Property dcm_phone As String

    Public Property dcm_email As String

    Public Property dcm_address As String

    Public Property dcm_veichleinfo As String

    Public Property dcm_insuraneno As String

    Public Property dcm_fileno As String

    Public Property dcm_fileopendate As Date

    Public Property dcm_accidentdate As Date

    Public Property dcm_fileclosedate As Date

    Public Property dcm_court As String

    Public Property dcm_active As Integer

    Public Property dcm_otherinfo As String

    Public Property dcm_difence1 As String

    Public Property dcm_difence2 As String

    Public Property dcm_agent As String

    Public Property dcm_comid As Integer

    Public Property dcm_locid As Integer

End Class
