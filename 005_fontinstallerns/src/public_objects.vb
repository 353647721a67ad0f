''' <summary>
''' The way back to galretia, which references this library: its module public_objects is reached at run time,
''' late-bound, so font_reader and jkhtvb call galretia's own master.
''' </summary>
Module public_objects
    ''' <summary>Shown when the dongle's use counter has run out.</summary>
    Public gergetrtrg As String = "تعداد دفعات مجاز استفاده از قفل به پایان رسیده است" & vbCrLf & "برای تمدید با پشتیبانی تماس بگیرید"

    Public ReadOnly Property major As Object
        Get
            Return Reflection.Assembly.Load("galretia").GetType("galretia.public_objects").GetField("major").GetValue(Nothing)
        End Get
    End Property
End Module
