''' <summary>
''' Keeps lblDescrizione in step with each description passed to the base class.
''' </summary>
Public Class WaitForm2

    Public Overrides Sub SetDescription(description As String)
        MyBase.SetDescription(description)
        lblDescrizione.Text = description
    End Sub

End Class
