''' <summary>
''' Holds four shared mode-name strings; the private byte field is there because a Visual Basic
''' structure must declare at least one instance member.
''' </summary>
Public Structure saveMode
    Public Shared _newMode As String = "New"
    Public Shared _saveMode As String = "Save"
    Public Shared _updateMode As String = "Update"
    Public Shared _noneMode As String = "None"

    Private _instanceMember As Byte
End Structure
