' Loads one CRM_STATUS row by numeric id into private fields and exposes them as properties. It
' writes the fields back with an UPDATE or an INSERT, or removes the row. Every method opens and
' closes one shared SqlConnection built from FileConfig, so calls on one instance must not
' overlap. The usual flow is Locate or ConnettiDati, then property changes, then Registra. For a
' new row, set the properties and call Inserisci.
Imports System
Imports System.Data
Imports System.Data.SqlClient

Public Class clsCRM_STATUS
	Private mvarTableName As String = "CRM_STATUS"


	Private CurrentId As Long = 0
	Dim connCRM_STATUS As New SqlConnection(FileConfig)
	Public Sub ConnettiDati(ByVal vData As Long)

		Dim CommandCRM_STATUS As New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connCRM_STATUS)

		' Clearing first means an id with no row leaves ID at 0 and SELEZIONATO False.
		SvuotaCampi()

		' Opened outside the Try, so a connection failure reaches the caller instead of being
		' caught below.
		connCRM_STATUS.Open()
		Try
		Using ReadCRM_STATUS As SqlDataReader = CommandCRM_STATUS.ExecuteReader(CommandBehavior.SingleRow)
			Try
				Do While ReadCRM_STATUS.Read()
					mvarID = ReadCRM_STATUS("ID")
					If Not IsDBNull(ReadCRM_STATUS("DESCRIZIONE")) Then mvarDESCRIZIONE = ReadCRM_STATUS("DESCRIZIONE")
					mvarSelezionato = True
				Loop
			Catch ex As Exception
				' A read or conversion error discards any partly copied values.
				SvuotaCampi()
				mvarSelezionato = False
			End Try
		End Using
		Finally
			connCRM_STATUS.Close()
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

	Public Sub SvuotaCampi()
		mvarID = 0
		mvarDESCRIZIONE = ""

		mvarSelezionato = False
	End Sub

	Public Sub Registra()
		Dim vSQL As String = String.Empty

		' Only the row whose ID equals the current ID changes; if none matches, nothing is updated
		' and no error is raised.
		vSQL = vSQL & "UPDATE  " & mvarTableName.ToString() & " SET DESCRIZIONE=@colDESCRIZIONE WHERE ID=" & mvarID.ToString()

		Dim comCRM_STATUS As New SqlCommand()
		comCRM_STATUS.Connection = connCRM_STATUS
		comCRM_STATUS.CommandType = CommandType.Text
		comCRM_STATUS.CommandText = vSQL
		comCRM_STATUS.Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)


		Try
			connCRM_STATUS.Open()
			comCRM_STATUS.ExecuteNonQuery()
			connCRM_STATUS.Close()
		Catch ex As Exception
			' The error is shown in a message box and not rethrown, so Registra returns normally
			' either way.
			MessageBox.Show(ex.Message.ToString, "Error Messag")
		Finally
			connCRM_STATUS.Close()
		End Try
	End Sub

	Friend Function Locate(ByVal vId As Long) As Boolean
		ConnettiDati(vId)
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
			Vid = xSys.GetNextTicket(0)
		End If

		Dim vSQL As String = String.Empty

		vSQL = vSQL & "INSERT INTO " & mvarTableName.ToString() & " ([ID], [DESCRIZIONE]) "
		vSQL = vSQL & " VALUES (@colID, @colDESCRIZIONE) "

		Dim comCRM_STATUS As New SqlCommand()
		comCRM_STATUS.Connection = connCRM_STATUS
		comCRM_STATUS.CommandType = CommandType.Text
		comCRM_STATUS.CommandText = vSQL
		With comCRM_STATUS
			.Parameters.AddWithValue("@colID", Vid)
			.Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
		End With


		Try
			connCRM_STATUS.Open()
			comCRM_STATUS.ExecuteNonQuery()
			connCRM_STATUS.Close()

			' ID is set only after the insert succeeds; on failure it keeps its old value and 0 is
			' returned.
			mvarID = Vid
			Return mvarID
		Catch ex As Exception
			MessageBox.Show(ex.Message.ToString, "Error Message")
			Return 0
		Finally
			connCRM_STATUS.Close()
		End Try
	End Function

	Public Sub Elimina(ByVal xid As Long)
		CurrentId = xid
		' Zero is ignored; otherwise deletion is handed to EliminaRecord with the table name, and
		' the fields are cleared.
		If CurrentId <> 0 Then
			EliminaRecord(mvarTableName, CurrentId)
			SvuotaCampi()
		End If
	End Sub
End Class
