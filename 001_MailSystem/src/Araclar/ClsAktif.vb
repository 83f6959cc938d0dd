Namespace Global.Araclar

    ''' <summary>
    ''' The culture the mail form sets for the program, and the current time.
    ''' </summary>
    Public Class ClsAktif
        Public Shared AktifCulture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture

        Public Shared ReadOnly Property Simdi As DateTime
            Get
                Return DateTime.Now
            End Get
        End Property
    End Class

End Namespace
