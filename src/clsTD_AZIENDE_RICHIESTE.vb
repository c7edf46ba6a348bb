' Holds one TD_AZIENDE_RICHIESTE row (ID, ID_AZIENDA, DATA, HWID, ELABORATA and NOTE) in private
' fields with matching properties. ConnettiDati clears the fields and then copies the row for an
' id, and Locate wraps that in a found or not-found result. Registra writes every non-key field
' back by ID, Inserisci writes them all as a new row, and Elimina deletes by id. Every method
' opens and closes the one shared connection. Registra and Inserisci send whatever the fields hold
' when called.
Imports System
Imports System.Data
Imports System.Data.SqlClient

Public Class clsTD_AZIENDE_RICHIESTE
	Private mvarTableName As String = "TD_AZIENDE_RICHIESTE"


	Private CurrentId As Long = 0
	''' <summary>
	''' Opening an already open SqlConnection throws, which is why each method closes it in Finally
	''' before the next call can open it.
	''' </summary>
	Dim connTD_AZIENDE_RICHIESTE As New SqlConnection(FileConfig)
	Public Sub ConnettiDati(ByVal vData As Long)

		Dim CommandTD_AZIENDE_RICHIESTE As New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connTD_AZIENDE_RICHIESTE)

		SvuotaCampi()

		connTD_AZIENDE_RICHIESTE.Open()
		Try
		Using ReadTD_AZIENDE_RICHIESTE As SqlDataReader = CommandTD_AZIENDE_RICHIESTE.ExecuteReader(CommandBehavior.SingleRow)
			Try
				Do While ReadTD_AZIENDE_RICHIESTE.Read()
					mvarID = ReadTD_AZIENDE_RICHIESTE("ID")
					' Each nullable column is checked with IsDBNull, because assigning DBNull to a
					' Long, Date, String or Boolean field would throw; NULL leaves the SvuotaCampi
					' default.
					If Not IsDBNull(ReadTD_AZIENDE_RICHIESTE("ID_AZIENDA")) Then mvarID_AZIENDA = ReadTD_AZIENDE_RICHIESTE("ID_AZIENDA")
					If Not IsDBNull(ReadTD_AZIENDE_RICHIESTE("DATA")) Then mvarDATA = ReadTD_AZIENDE_RICHIESTE("DATA")
					If Not IsDBNull(ReadTD_AZIENDE_RICHIESTE("HWID")) Then mvarHWID = ReadTD_AZIENDE_RICHIESTE("HWID")
					If Not IsDBNull(ReadTD_AZIENDE_RICHIESTE("ELABORATA")) Then mvarELABORATA = ReadTD_AZIENDE_RICHIESTE("ELABORATA")
					If Not IsDBNull(ReadTD_AZIENDE_RICHIESTE("NOTE")) Then mvarNOTE = ReadTD_AZIENDE_RICHIESTE("NOTE")
					mvarSelezionato = True
				Loop
			Catch ex As Exception
				' Any read or conversion error wipes the fields already copied, so a half-filled
				' record is never left behind.
				SvuotaCampi()
				mvarSelezionato = False
			End Try
		End Using
		Finally
		connTD_AZIENDE_RICHIESTE.Close()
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

	Private mvarID_AZIENDA As Long = 0
	Public Property ID_AZIENDA As Long
		Get
			ID_AZIENDA = mvarID_AZIENDA
		End Get
		Set(value As Long)
			mvarID_AZIENDA = value
		End Set
	End Property

	''' <summary>
	''' 1/1/1900 is the default and also what a NULL DATA leaves; Registra and Inserisci write it
	''' back unchanged.
	''' </summary>
	Private mvarDATA As Date = #1/1/1900#
	Public Property DATA As Date
		Get
			DATA = mvarDATA
		End Get
		Set(value As Date)
			mvarDATA = value
		End Set
	End Property

	Private mvarHWID As String = ""
	Public Property HWID As String
		Get
			HWID = mvarHWID
		End Get
		Set(value As String)
			mvarHWID = value
		End Set
	End Property

	Private mvarELABORATA As Boolean = False
	Public Property ELABORATA As Boolean
		Get
			ELABORATA = mvarELABORATA
		End Get
		Set(value As Boolean)
			mvarELABORATA = value
		End Set
	End Property

	Private mvarNOTE As String = ""
	Public Property NOTE As String
		Get
			NOTE = mvarNOTE
		End Get
		Set(value As String)
			mvarNOTE = value
		End Set
	End Property

	''' <summary>
	''' Called before every load and after a failed Locate or an Elimina, so defaults here are what
	''' callers see for a missing row.
	''' </summary>
	Public Sub SvuotaCampi()
		mvarID = 0
		mvarID_AZIENDA = 0
		mvarDATA = #1/1/1900#
		mvarHWID = ""
		mvarELABORATA = False
		mvarNOTE = ""

		mvarSelezionato = False
	End Sub

	Public Sub Registra()
		Dim vSQL As String = String.Empty

		' The five SET columns must stay in step with the five parameters added below, which are
		' matched by name, not by order.
		vSQL = vSQL & "UPDATE  " & mvarTableName.ToString() & " SET ID_AZIENDA=@colID_AZIENDA, DATA=@colDATA, HWID=@colHWID, ELABORATA=@colELABORATA, NOTE=@colNOTE WHERE ID=" & mvarID.ToString()

		Dim comTD_AZIENDE_RICHIESTE As New SqlCommand()
		comTD_AZIENDE_RICHIESTE.Connection = connTD_AZIENDE_RICHIESTE
		comTD_AZIENDE_RICHIESTE.CommandType = CommandType.Text
		comTD_AZIENDE_RICHIESTE.CommandText = vSQL
		With comTD_AZIENDE_RICHIESTE
			.Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
			' AddWithValue infers the SQL type from the .NET value, so DATA is sent as a date and
			' ELABORATA as a boolean.
			.Parameters.AddWithValue("@colDATA", mvarDATA)
			.Parameters.AddWithValue("@colHWID", mvarHWID)
			.Parameters.AddWithValue("@colELABORATA", mvarELABORATA)
			.Parameters.AddWithValue("@colNOTE", mvarNOTE)
		End With


		Try
			connTD_AZIENDE_RICHIESTE.Open()
			comTD_AZIENDE_RICHIESTE.ExecuteNonQuery()
			connTD_AZIENDE_RICHIESTE.Close()
		Catch ex As Exception
			MessageBox.Show(ex.Message.ToString, "Error Messag")
		Finally
			connTD_AZIENDE_RICHIESTE.Close()
		End Try
	End Sub

	Friend Function Locate(ByVal vId As Long) As Boolean
		ConnettiDati(vId)
		' ConnettiDati leaves ID at 0 when no row exists, so any nonzero id missing from the table
		' fails this test.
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
			' An id of 0 is replaced by one from xSys.GetNextTicket(0) before it is used as
			' @colID.
			Vid = xSys.GetNextTicket(0)
		End If

		Dim vSQL As String = String.Empty

		vSQL = vSQL & "INSERT INTO " & mvarTableName.ToString() & " ([ID], [ID_AZIENDA], [DATA], [HWID], [ELABORATA], [NOTE]) "
		vSQL = vSQL & " VALUES (@colID, @colID_AZIENDA, @colDATA, @colHWID, @colELABORATA, @colNOTE) "

		Dim comTD_AZIENDE_RICHIESTE As New SqlCommand()
		comTD_AZIENDE_RICHIESTE.Connection = connTD_AZIENDE_RICHIESTE
		comTD_AZIENDE_RICHIESTE.CommandType = CommandType.Text
		comTD_AZIENDE_RICHIESTE.CommandText = vSQL
		With comTD_AZIENDE_RICHIESTE
			.Parameters.AddWithValue("@colID", Vid)
			.Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
			.Parameters.AddWithValue("@colDATA", mvarDATA)
			.Parameters.AddWithValue("@colHWID", mvarHWID)
			.Parameters.AddWithValue("@colELABORATA", mvarELABORATA)
			.Parameters.AddWithValue("@colNOTE", mvarNOTE)
		End With


		Try
			connTD_AZIENDE_RICHIESTE.Open()
			comTD_AZIENDE_RICHIESTE.ExecuteNonQuery()
			connTD_AZIENDE_RICHIESTE.Close()

			' ID is updated only after ExecuteNonQuery succeeds; SELEZIONATO and CurrentId are not
			' changed by an insert.
			mvarID = Vid
			Return mvarID
		Catch ex As Exception
			MessageBox.Show(ex.Message.ToString, "Error Message")
			Return 0
		Finally
			connTD_AZIENDE_RICHIESTE.Close()
		End Try
	End Function

	Public Sub Elimina(ByVal xid As Long)
		CurrentId = xid
		' Zero skips the delete; otherwise EliminaRecord removes the row and all fields return to
		' their defaults.
		If CurrentId <> 0 Then
			EliminaRecord(mvarTableName, CurrentId)
			SvuotaCampi()
		End If
	End Sub
End Class
