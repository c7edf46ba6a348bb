Imports TALVOVEX.VariabiliDatabase
Imports System.Data.SqlClient

Public Class DbConnectionClass


    Public Sub New()

    End Sub

    ''' <summary>
    ''' Builds the connection string from the Variabili fields, then opens and closes the shared
    ''' Connection once as a test; the result is stored in Variabili.xConnessione and also returned.
    ''' </summary>
    Public Function InizializzaConnection(Optional bitLoadFromFile As Boolean = False, Optional vConnessioneCifrata As Boolean = False, Optional vPercorso As String = "") As Boolean

        Variabili.FileConfig = "Data Source=" & Variabili.xDatabaseName & _
                        ";Initial Catalog=" & Variabili.xCatalog & ";Uid=" & _
                        Variabili.xUsername & "; Pwd=" & Variabili.xUserPassword
        ' ";Encrypt=True" is appended only when vConnessioneCifrata is True.
        If vConnessioneCifrata = True Then
            Variabili.FileConfig = Variabili.FileConfig & ";Encrypt=True"
        End If


        ' Any failure while creating or opening the connection sets xConnessione to False instead
        ' of throwing to the caller.
        Try
            Connection = New SqlConnection(Variabili.FileConfig)
            Connection.Open()
            Dim sstato As String

            sstato = Connection.State
            Connection.Close()
            Variabili.xConnessione = True
        Catch ex As Exception
            Variabili.xConnessione = False
        End Try

        Return Variabili.xConnessione

    End Function

End Class
