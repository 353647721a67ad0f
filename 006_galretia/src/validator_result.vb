''' <summary>
''' Lists the required fields that were left empty (master.validator).
''' </summary>
Public Class validator_result
End Class
