''' <summary>
''' Value type holding two public string fields, both Nothing until assigned.
''' </summary>
Public Structure AisB
    Dim A As String
    Dim B As String
End Structure
