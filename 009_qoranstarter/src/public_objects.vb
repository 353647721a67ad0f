''' <summary>
''' The suite's settings store as the sidebar calls it: galretia's master holds these readers and writers.
''' </summary>
Module public_objects
    Private ReadOnly major As New galretia.master

    Public Function sett_reader2_all(ByVal l As Integer, ByVal soft_titlee As String) As String
        Return major.sett_reader2_all(l, soft_titlee)
    End Function

    Public Function sett_writer2_all(ByVal l As Integer, ByVal va As String, ByVal soft_titlee As String) As String
        Return major.sett_writer2_all(l, va, soft_titlee)
    End Function
End Module
