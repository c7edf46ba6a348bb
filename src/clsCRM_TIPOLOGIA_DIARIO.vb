' Keeps one CRM_TIPOLOGIA_DIARIO row, an ID and a DESCRIZIONE, in private fields behind
' properties. ConnettiDati fills the fields, and Locate turns that into a found or not-found
' answer. Registra updates the row by ID, Inserisci adds a new one, and Elimina deletes by id. All
' database work goes through the single connection field, which each method opens and closes
' itself.
Imports System
Imports System.Data
Imports System.Data.SqlClient

Public Class clsCRM_TIPOLOGIA_DIARIO
	Private mvarTableName As String = "CRM_TIPOLOGIA_DIARIO"


	''' <summary>
	''' Set by Locate to the found id, or to 0 when nothing is found, and by Elimina to the id
	''' passed in.
	''' </summary>
	Private CurrentId As Long = 0
	Dim connCRM_TIPOLOGIA_DIARIO As New SqlConnection(FileConfig)
	Public Sub ConnettiDati(ByVal vData As Long)

		Dim CommandCRM_TIPOLOGIA_DIARIO As New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connCRM_TIPOLOGIA_DIARIO)

		SvuotaCampi()

		connCRM_TIPOLOGIA_DIARIO.Open()
		Try
		' SingleRow asks the provider for one row, so the loop body runs at most once per id.
		Using ReadCRM_TIPOLOGIA_DIARIO As SqlDataReader = CommandCRM_TIPOLOGIA_DIARIO.ExecuteReader(CommandBehavior.SingleRow)
			Try
				Do While ReadCRM_TIPOLOGIA_DIARIO.Read()
					mvarID = ReadCRM_TIPOLOGIA_DIARIO("ID")
					' A NULL DESCRIZIONE keeps the empty string left by SvuotaCampi.
					If Not IsDBNull(ReadCRM_TIPOLOGIA_DIARIO("DESCRIZIONE")) Then mvarDESCRIZIONE = ReadCRM_TIPOLOGIA_DIARIO("DESCRIZIONE")
					' True only after a row has been copied; stays False when the id is absent or
					' reading fails.
					mvarSelezionato = True
				Loop
			Catch ex As Exception
				SvuotaCampi()
				mvarSelezionato = False
			End Try
		End Using
		Finally
			connCRM_TIPOLOGIA_DIARIO.Close()
		End Try
	End Sub

	Private mvarSelezionato As Boolean = False
	Public ReadOnly Property SELEZIONATO As Boolean
		Get
			Return mvarSelezionato
		End Get
	End Property

	Private mvarID As Long = 0
	Public Property ID As Long
		Get
			ID = mvarID
		End Get
		Set(value As Long)
			mvarID = value
		End Set
	End Property

	Private mvarDESCRIZIONE As String = ""
	Public Property DESCRIZIONE As String
		Get
			DESCRIZIONE = mvarDESCRIZIONE
		End Get
		Set(value As String)
			mvarDESCRIZIONE = value
		End Set
	End Property

	''' <summary>
	''' Resets every field to the defaults that ConnettiDati and Locate rely on to signal that no
	''' row was found.
	''' </summary>
	Public Sub SvuotaCampi()
		mvarID = 0
		mvarDESCRIZIONE = ""

		mvarSelezionato = False
	End Sub

	Public Sub Registra()
		Dim vSQL As String = String.Empty

		vSQL = vSQL & "UPDATE  " & mvarTableName.ToString() & " SET DESCRIZIONE=@colDESCRIZIONE WHERE ID=" & mvarID.ToString()

		Dim comCRM_TIPOLOGIA_DIARIO As New SqlCommand()
		comCRM_TIPOLOGIA_DIARIO.Connection = connCRM_TIPOLOGIA_DIARIO
		comCRM_TIPOLOGIA_DIARIO.CommandType = CommandType.Text
		comCRM_TIPOLOGIA_DIARIO.CommandText = vSQL
		comCRM_TIPOLOGIA_DIARIO.Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)


		Try
			connCRM_TIPOLOGIA_DIARIO.Open()
			comCRM_TIPOLOGIA_DIARIO.ExecuteNonQuery()
			connCRM_TIPOLOGIA_DIARIO.Close()
		Catch ex As Exception
			MessageBox.Show(ex.Message.ToString, "Error Messag")
		Finally
			connCRM_TIPOLOGIA_DIARIO.Close()
		End Try
	End Sub

	Friend Function Locate(ByVal vId As Long) As Boolean
		ConnettiDati(vId)
		' Example: Locate(5) with no row 5 leaves ID at 0; since 0 differs from 5, it returns
		' False and CurrentId becomes 0.
		If mvarID = vId Then
			CurrentId = vId
			Locate = True
		Else
			CurrentId = 0
			SvuotaCampi()
			mvarSelezionato = False
			Locate = False
		End If
	End Function

	Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
		If Vid = 0 Then
			' An id of 0 asks for a fresh one from xSys.GetNextTicket(0); a nonzero id is inserted
			' as given.
			Vid = xSys.GetNextTicket(0)
		End If

		Dim vSQL As String = String.Empty

		vSQL = vSQL & "INSERT INTO " & mvarTableName.ToString() & " ([ID], [DESCRIZIONE]) "
		vSQL = vSQL & " VALUES (@colID, @colDESCRIZIONE) "

		Dim comCRM_TIPOLOGIA_DIARIO As New SqlCommand()
		comCRM_TIPOLOGIA_DIARIO.Connection = connCRM_TIPOLOGIA_DIARIO
		comCRM_TIPOLOGIA_DIARIO.CommandType = CommandType.Text
		comCRM_TIPOLOGIA_DIARIO.CommandText = vSQL
		With comCRM_TIPOLOGIA_DIARIO
			.Parameters.AddWithValue("@colID", Vid)
			.Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
		End With


		Try
			connCRM_TIPOLOGIA_DIARIO.Open()
			comCRM_TIPOLOGIA_DIARIO.ExecuteNonQuery()
			connCRM_TIPOLOGIA_DIARIO.Close()

			mvarID = Vid
			Return mvarID
		Catch ex As Exception
			MessageBox.Show(ex.Message.ToString, "Error Message")
			' A failed insert returns 0 and leaves ID and DESCRIZIONE as they were.
			Return 0
		Finally
			connCRM_TIPOLOGIA_DIARIO.Close()
		End Try
	End Function

	Public Sub Elimina(ByVal xid As Long)
		' CurrentId takes xid even when it is 0, though nothing is deleted in that case.
		CurrentId = xid
		If CurrentId <> 0 Then
			EliminaRecord(mvarTableName, CurrentId)
			SvuotaCampi()
		End If
	End Sub
End Class
