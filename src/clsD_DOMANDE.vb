''' <summary>
''' Maps one row of the D_DOMANDE table onto private fields that are exposed as read/write
''' properties. ConnettiDati and Locate load a row by id, Registra writes every column back by id,
''' and Inserisci adds a row whose id comes from xSys.GetNextTicket when none is given. Elimina
''' removes a row through EliminaRecord, and AggiornaValidazione derives the answer and validation
''' columns and saves just those. Every method shares one connection per instance and opens and
''' closes it itself. Property changes stay in memory until Registra or Inserisci is called.
''' </summary>
Public Class clsD_DOMANDE
    ''' <summary>
    ''' Concatenated directly into every SQL statement built in this class, so it must stay a valid
    ''' table name.
    ''' </summary>
    Dim mvarTableName As String = "D_DOMANDE"
    ''' <summary>
    ''' Locate sets this to the requested id on a hit and to 0 on a miss. Elimina sets it to the id
    ''' passed in, even when that id is 0.
    ''' </summary>
    Dim CurrentId As Long = 0

    ''' <summary>
    ''' A single connection for the whole instance. Each method opens and closes it, and
    ''' SqlConnection.Open throws on a connection that is already open, so calls on the same
    ''' instance must not overlap.
    ''' </summary>
    Dim connD_DOMANDE As New SqlClient.SqlConnection(FileConfig)

    ''' <summary>
    ''' Becomes True only after ConnettiDati has copied a row. SvuotaCampi resets it, and so does a
    ''' failed read.
    ''' </summary>
    Dim mvarSelezionato As Boolean = False

	''' <summary>
	''' The initial values match the ones SvuotaCampi restores, so a new instance and a cleared one
	''' look the same.
	''' </summary>
	Dim mvarID As Long = 0
	Dim mvarID_GRUPPO As Long = 0
	Dim mvarID_T_DOMANDE As Long = 0
	Dim mvarCOMPILATO As Boolean = False
	Dim mvarRICHIESTA As Boolean = False
	Dim mvarR_SI As Boolean = False
	Dim mvarR_NO As Boolean = False
	Dim mvarR_NA As Boolean = False
	Dim mvarR_RISPOSTA As String = ""
	Dim mvarAPPROFONDIMENTO As Boolean = False
	Dim mvarA_SI As Boolean = False
	Dim mvarA_NO As Boolean = False
	Dim mvarA_NA As Boolean = False
	Dim mvarA_RISPOSTA As String = ""
	Dim mvarA_INTERVENTO As Boolean = False
	Dim mvarA_COMPLETATO As Boolean = False
	Dim mvarA_ID_PROFESSIONISTA As Long = 0
	Dim mvarA_ID_INTERVENTO As Long = 0
	Dim mvarATTIVA As Boolean = False
	Dim mvarNOTE As String = ""
	Dim mvarVALIDATO As Boolean = False
	Dim mvarNOTA_VALIDAZIONE As String = ""

	''' <summary>
	''' Loads the row whose ID equals vData. The id is a Long formatted into the query text, so only
	''' digits and a sign can reach the SQL.
	''' </summary>
	Public Sub ConnettiDati(vData As Long)
		Dim myCommand As SqlClient.SqlCommand
        myCommand = New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString(), connD_DOMANDE)
        ' Clearing first means a missing id leaves every field at its default and SELEZIONATO
        ' False, rather than keeping the previous row's values.
        SvuotaCampi()

        connD_DOMANDE.Open()
        Try
        ' SingleRow asks the provider for at most one row, so the loop body runs once or not at
        ' all.
        Using dr As SqlClient.SqlDataReader = myCommand.ExecuteReader(CommandBehavior.SingleRow)

            Try
                Do While dr.Read
					' ID is read with no DBNull check. The other columns are copied only when not
					' NULL, so a NULL NOTE leaves mvarNOTE at "".
					mvarID = dr("ID")
					If Not IsDBNull(dr("ID_GRUPPO")) Then
						mvarID_GRUPPO = dr("ID_GRUPPO")
					End If 
					If Not IsDBNull(dr("ID_T_DOMANDE")) Then
						mvarID_T_DOMANDE = dr("ID_T_DOMANDE")
					End If 
					If Not IsDBNull(dr("COMPILATO")) Then
						mvarCOMPILATO = dr("COMPILATO")
					End If 
					If Not IsDBNull(dr("RICHIESTA")) Then
						mvarRICHIESTA = dr("RICHIESTA")
					End If 
					If Not IsDBNull(dr("R_SI")) Then
						mvarR_SI = dr("R_SI")
					End If 
					If Not IsDBNull(dr("R_NO")) Then
						mvarR_NO = dr("R_NO")
					End If 
					If Not IsDBNull(dr("R_NA")) Then
						mvarR_NA = dr("R_NA")
					End If 
					If Not IsDBNull(dr("R_RISPOSTA")) Then
						mvarR_RISPOSTA = dr("R_RISPOSTA")
					End If 
					If Not IsDBNull(dr("APPROFONDIMENTO")) Then
						mvarAPPROFONDIMENTO = dr("APPROFONDIMENTO")
					End If 
					If Not IsDBNull(dr("A_SI")) Then
						mvarA_SI = dr("A_SI")
					End If 
					If Not IsDBNull(dr("A_NO")) Then
						mvarA_NO = dr("A_NO")
					End If 
					If Not IsDBNull(dr("A_NA")) Then
						mvarA_NA = dr("A_NA")
					End If 
					If Not IsDBNull(dr("A_RISPOSTA")) Then
						mvarA_RISPOSTA = dr("A_RISPOSTA")
					End If 
					If Not IsDBNull(dr("A_INTERVENTO")) Then
						mvarA_INTERVENTO = dr("A_INTERVENTO")
					End If 
					If Not IsDBNull(dr("A_COMPLETATO")) Then
						mvarA_COMPLETATO = dr("A_COMPLETATO")
					End If 
					If Not IsDBNull(dr("A_ID_PROFESSIONISTA")) Then
						mvarA_ID_PROFESSIONISTA = dr("A_ID_PROFESSIONISTA")
					End If 
					If Not IsDBNull(dr("A_ID_INTERVENTO")) Then
						mvarA_ID_INTERVENTO = dr("A_ID_INTERVENTO")
					End If 
					If Not IsDBNull(dr("ATTIVA")) Then
						mvarATTIVA = dr("ATTIVA")
					End If 
					If Not IsDBNull(dr("NOTE")) Then
						mvarNOTE = dr("NOTE")
					End If 
					If Not IsDBNull(dr("VALIDATO")) Then
						mvarVALIDATO = dr("VALIDATO")
					End If 
					If Not IsDBNull(dr("NOTA_VALIDAZIONE")) Then
						mvarNOTA_VALIDAZIONE = dr("NOTA_VALIDAZIONE")
					End If 
					' Set only after every column has been copied, so True means the whole row was
					' read.
					mvarSelezionato = True
				Loop
            Catch ex As Exception
                ' On a read or conversion error the fields are reset and the exception is rethrown
                ' to the caller. The outer Finally still closes the connection.
                SvuotaCampi()
                mvarSelezionato = False
                Throw
            End Try
        End Using
        Finally
            connD_DOMANDE.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Tells the caller whether the last ConnettiDati call found and read a row.
    ''' </summary>
    Public ReadOnly Property SELEZIONATO As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property


	''' <summary>
	''' These accessors only touch the fields. Nothing reaches the database until Registra or
	''' Inserisci runs.
	''' </summary>
	Public Property ID As Long
		Get
			ID = mvarID
		End Get
		Set(value As Long)
			mvarID = value
		End Set
	End Property
	Public Property ID_GRUPPO As Long
		Get
			ID_GRUPPO = mvarID_GRUPPO
		End Get
		Set(value As Long)
			mvarID_GRUPPO = value
		End Set
	End Property
	Public Property ID_T_DOMANDE As Long
		Get
			ID_T_DOMANDE = mvarID_T_DOMANDE
		End Get
		Set(value As Long)
			mvarID_T_DOMANDE = value
		End Set
	End Property
	Public Property COMPILATO As Boolean
		Get
			COMPILATO = mvarCOMPILATO
		End Get
		Set(value As Boolean)
			mvarCOMPILATO = value
		End Set
	End Property
	Public Property RICHIESTA As Boolean
		Get
			RICHIESTA = mvarRICHIESTA
		End Get
		Set(value As Boolean)
			mvarRICHIESTA = value
		End Set
	End Property
	Public Property R_SI As Boolean
		Get
			R_SI = mvarR_SI
		End Get
		Set(value As Boolean)
			mvarR_SI = value
		End Set
	End Property
	Public Property R_NO As Boolean
		Get
			R_NO = mvarR_NO
		End Get
		Set(value As Boolean)
			mvarR_NO = value
		End Set
	End Property
	Public Property R_NA As Boolean
		Get
			R_NA = mvarR_NA
		End Get
		Set(value As Boolean)
			mvarR_NA = value
		End Set
	End Property
	Public Property R_RISPOSTA As String
		Get
			R_RISPOSTA = mvarR_RISPOSTA
		End Get
		Set(value As String)
			mvarR_RISPOSTA = value
		End Set
	End Property
	Public Property APPROFONDIMENTO As Boolean
		Get
			APPROFONDIMENTO = mvarAPPROFONDIMENTO
		End Get
		Set(value As Boolean)
			mvarAPPROFONDIMENTO = value
		End Set
	End Property
	Public Property A_SI As Boolean
		Get
			A_SI = mvarA_SI
		End Get
		Set(value As Boolean)
			mvarA_SI = value
		End Set
	End Property
	Public Property A_NO As Boolean
		Get
			A_NO = mvarA_NO
		End Get
		Set(value As Boolean)
			mvarA_NO = value
		End Set
	End Property
	Public Property A_NA As Boolean
		Get
			A_NA = mvarA_NA
		End Get
		Set(value As Boolean)
			mvarA_NA = value
		End Set
	End Property
	Public Property A_RISPOSTA As String
		Get
			A_RISPOSTA = mvarA_RISPOSTA
		End Get
		Set(value As String)
			mvarA_RISPOSTA = value
		End Set
	End Property
	Public Property A_INTERVENTO As Boolean
		Get
			A_INTERVENTO = mvarA_INTERVENTO
		End Get
		Set(value As Boolean)
			mvarA_INTERVENTO = value
		End Set
	End Property
	Public Property A_COMPLETATO As Boolean
		Get
			A_COMPLETATO = mvarA_COMPLETATO
		End Get
		Set(value As Boolean)
			mvarA_COMPLETATO = value
		End Set
	End Property
	Public Property A_ID_PROFESSIONISTA As Long
		Get
			A_ID_PROFESSIONISTA = mvarA_ID_PROFESSIONISTA
		End Get
		Set(value As Long)
			mvarA_ID_PROFESSIONISTA = value
		End Set
	End Property
	Public Property A_ID_INTERVENTO As Long
		Get
			A_ID_INTERVENTO = mvarA_ID_INTERVENTO
		End Get
		Set(value As Long)
			mvarA_ID_INTERVENTO = value
		End Set
	End Property
	Public Property ATTIVA As Boolean
		Get
			ATTIVA = mvarATTIVA
		End Get
		Set(value As Boolean)
			mvarATTIVA = value
		End Set
	End Property
	Public Property NOTE As String
		Get
			NOTE = mvarNOTE
		End Get
		Set(value As String)
			mvarNOTE = value
		End Set
	End Property
	Public Property VALIDATO As Boolean
		Get
			VALIDATO = mvarVALIDATO
		End Get
		Set(value As Boolean)
			mvarVALIDATO = value
		End Set
	End Property
	Public Property NOTA_VALIDAZIONE As String
		Get
			NOTA_VALIDAZIONE = mvarNOTA_VALIDAZIONE
		End Get
		Set(value As String)
			mvarNOTA_VALIDAZIONE = value
		End Set
	End Property


	''' <summary>
	''' Resets every field, ID included, to 0, False or "". Afterwards Registra would target ID 0,
	''' and AggiornaValidazione does nothing because it skips a 0 id.
	''' </summary>
	Public Sub SvuotaCampi()
		mvarID = 0
		mvarID_GRUPPO = 0
		mvarID_T_DOMANDE = 0
		mvarCOMPILATO = False
		mvarRICHIESTA = False
		mvarR_SI = False
		mvarR_NO = False
		mvarR_NA = False
		mvarR_RISPOSTA = ""
		mvarAPPROFONDIMENTO = False
		mvarA_SI = False
		mvarA_NO = False
		mvarA_NA = False
		mvarA_RISPOSTA = ""
		mvarA_INTERVENTO = False
		mvarA_COMPLETATO = False
		mvarA_ID_PROFESSIONISTA = 0
		mvarA_ID_INTERVENTO = 0
		mvarATTIVA = False
		mvarNOTE = ""
		mvarVALIDATO = False
		mvarNOTA_VALIDAZIONE = ""
		mvarSelezionato = False
	End Sub


	''' <summary>
	''' Overwrites every column except ID with the current field values, choosing the row by mvarID.
	''' If no row has that id, the UPDATE affects zero rows and nothing is reported. Errors are
	''' shown in a message box and not rethrown, so the caller cannot tell that the write failed.
	''' </summary>
	Public Sub Registra()
		Dim sql As String = String.Empty
		sql = sql & "UPDATE  " & mvarTableName.ToString() & " SET "
		sql = sql & "ID_GRUPPO=@colID_GRUPPO, "
		sql = sql & "ID_T_DOMANDE=@colID_T_DOMANDE, "
		sql = sql & "COMPILATO=@colCOMPILATO, "
		sql = sql & "RICHIESTA=@colRICHIESTA, "
		sql = sql & "R_SI=@colR_SI, "
		sql = sql & "R_NO=@colR_NO, "
		sql = sql & "R_NA=@colR_NA, "
		sql = sql & "R_RISPOSTA=@colR_RISPOSTA, "
		sql = sql & "APPROFONDIMENTO=@colAPPROFONDIMENTO, "
		sql = sql & "A_SI=@colA_SI, "
		sql = sql & "A_NO=@colA_NO, "
		sql = sql & "A_NA=@colA_NA, "
		sql = sql & "A_RISPOSTA=@colA_RISPOSTA, "
		sql = sql & "A_INTERVENTO=@colA_INTERVENTO, "
		sql = sql & "A_COMPLETATO=@colA_COMPLETATO, "
		sql = sql & "A_ID_PROFESSIONISTA=@colA_ID_PROFESSIONISTA, "
		sql = sql & "A_ID_INTERVENTO=@colA_ID_INTERVENTO, "
		sql = sql & "ATTIVA=@colATTIVA, "
		sql = sql & "NOTE=@colNOTE, "
		sql = sql & "VALIDATO=@colVALIDATO, "
		sql = sql & "NOTA_VALIDAZIONE=@colNOTA_VALIDAZIONE "
		' Only the id is placed into the text. All the other values travel as parameters.
		sql = sql & "WHERE ID=" & mvarID.ToString()
		Dim update_cmd As New SqlClient.SqlCommand()
		With update_cmd
			.Connection = connD_DOMANDE
			.CommandType = CommandType.Text
			.CommandText = sql
		End With
		With update_cmd
			' AddWithValue infers the SQL type from the .NET type: Long becomes bigint, Boolean
			' becomes bit and String becomes nvarchar.
			.Parameters.AddWithValue("@colID_GRUPPO", mvarID_GRUPPO)
			.Parameters.AddWithValue("@colID_T_DOMANDE", mvarID_T_DOMANDE)
			.Parameters.AddWithValue("@colCOMPILATO", mvarCOMPILATO)
			.Parameters.AddWithValue("@colRICHIESTA", mvarRICHIESTA)
			.Parameters.AddWithValue("@colR_SI", mvarR_SI)
			.Parameters.AddWithValue("@colR_NO", mvarR_NO)
			.Parameters.AddWithValue("@colR_NA", mvarR_NA)
			.Parameters.AddWithValue("@colR_RISPOSTA", mvarR_RISPOSTA)
			.Parameters.AddWithValue("@colAPPROFONDIMENTO", mvarAPPROFONDIMENTO)
			.Parameters.AddWithValue("@colA_SI", mvarA_SI)
			.Parameters.AddWithValue("@colA_NO", mvarA_NO)
			.Parameters.AddWithValue("@colA_NA", mvarA_NA)
			.Parameters.AddWithValue("@colA_RISPOSTA", mvarA_RISPOSTA)
			.Parameters.AddWithValue("@colA_INTERVENTO", mvarA_INTERVENTO)
			.Parameters.AddWithValue("@colA_COMPLETATO", mvarA_COMPLETATO)
			.Parameters.AddWithValue("@colA_ID_PROFESSIONISTA", mvarA_ID_PROFESSIONISTA)
			.Parameters.AddWithValue("@colA_ID_INTERVENTO", mvarA_ID_INTERVENTO)
			.Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
			.Parameters.AddWithValue("@colNOTE", mvarNOTE)
			.Parameters.AddWithValue("@colVALIDATO", mvarVALIDATO)
			.Parameters.AddWithValue("@colNOTA_VALIDAZIONE", mvarNOTA_VALIDAZIONE)
		End With
		Try
			connD_DOMANDE.Open()
			update_cmd.ExecuteNonQuery()
		Catch ex As Exception
			MessageBox.Show(ex.Message.ToString, "Error Messag")
		Finally
			connD_DOMANDE.Close()
		End Try
	End Sub


	Friend Function Locate(vId As Long) As Boolean
		' ConnettiDati can throw. Locate does not catch, so read errors reach the caller instead
		' of returning False.
		ConnettiDati(vId)
        ' Success is judged by whether a row was read and its ID equals the requested one. On a miss,
        ' CurrentId is reset to 0 and all fields are cleared.
        If mvarSelezionato AndAlso mvarID = vId Then
            CurrentId = vId
            Return True
        Else
            CurrentId = 0
            SvuotaCampi()
            mvarSelezionato = False
            Return False
        End If
    End Function

    ''' <summary>
    ''' Inserts the current field values as a new row. It returns the id used, or 0 if the insert
    ''' failed. Example: Inserisci() while GetNextTicket(0) yields 57 writes a row with ID 57, sets
    ''' mvarID to 57 and returns 57. Inserisci(120) skips the ticket call and uses 120.
    ''' </summary>
    Friend Function Inserisci(Optional Vid As Long = 0) As Long
        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
		Dim Sql As String = String.Empty
		Sql = Sql & "INSERT INTO " & mvarTableName.ToString() & " ([ID], [ID_GRUPPO], [ID_T_DOMANDE], [COMPILATO], [RICHIESTA], [R_SI], [R_NO], [R_NA], [R_RISPOSTA], [APPROFONDIMENTO], [A_SI], [A_NO], [A_NA], [A_RISPOSTA], [A_INTERVENTO], [A_COMPLETATO], [A_ID_PROFESSIONISTA], [A_ID_INTERVENTO], [ATTIVA], [NOTE], [VALIDATO], [NOTA_VALIDAZIONE]) "
		Sql = Sql & " VALUES (@colID, @colID_GRUPPO, @colID_T_DOMANDE, @colCOMPILATO, @colRICHIESTA, @colR_SI, @colR_NO, @colR_NA, @colR_RISPOSTA, @colAPPROFONDIMENTO, @colA_SI, @colA_NO, @colA_NA, @colA_RISPOSTA, @colA_INTERVENTO, @colA_COMPLETATO, @colA_ID_PROFESSIONISTA, @colA_ID_INTERVENTO, @colATTIVA, @colNOTE, @colVALIDATO, @colNOTA_VALIDAZIONE) "
		Dim Ins_cmd As New SqlClient.SqlCommand()

		With Ins_cmd
			.Connection = connD_DOMANDE
			.CommandType = CommandType.Text
			.CommandText = Sql
		End With
		With Ins_cmd
			.Parameters.AddWithValue("@colID", Vid)
			.Parameters.AddWithValue("@colID_GRUPPO", mvarID_GRUPPO)
			.Parameters.AddWithValue("@colID_T_DOMANDE", mvarID_T_DOMANDE)
			.Parameters.AddWithValue("@colCOMPILATO", mvarCOMPILATO)
			.Parameters.AddWithValue("@colRICHIESTA", mvarRICHIESTA)
			.Parameters.AddWithValue("@colR_SI", mvarR_SI)
			.Parameters.AddWithValue("@colR_NO", mvarR_NO)
			.Parameters.AddWithValue("@colR_NA", mvarR_NA)
			.Parameters.AddWithValue("@colR_RISPOSTA", mvarR_RISPOSTA)
			.Parameters.AddWithValue("@colAPPROFONDIMENTO", mvarAPPROFONDIMENTO)
			.Parameters.AddWithValue("@colA_SI", mvarA_SI)
			.Parameters.AddWithValue("@colA_NO", mvarA_NO)
			.Parameters.AddWithValue("@colA_NA", mvarA_NA)
			.Parameters.AddWithValue("@colA_RISPOSTA", mvarA_RISPOSTA)
			.Parameters.AddWithValue("@colA_INTERVENTO", mvarA_INTERVENTO)
			.Parameters.AddWithValue("@colA_COMPLETATO", mvarA_COMPLETATO)
			.Parameters.AddWithValue("@colA_ID_PROFESSIONISTA", mvarA_ID_PROFESSIONISTA)
			.Parameters.AddWithValue("@colA_ID_INTERVENTO", mvarA_ID_INTERVENTO)
			.Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
			.Parameters.AddWithValue("@colNOTE", mvarNOTE)
			.Parameters.AddWithValue("@colVALIDATO", mvarVALIDATO)
			.Parameters.AddWithValue("@colNOTA_VALIDAZIONE", mvarNOTA_VALIDAZIONE)
		End With
		Try
			connD_DOMANDE.Open()
			Ins_cmd.ExecuteNonQuery()
			' mvarID changes only after ExecuteNonQuery succeeds, so a failed insert keeps the
			' previous id in memory.
			mvarID = Vid
			Inserisci = mvarID
		Catch ex As Exception
			System.Windows.Forms.MessageBox.Show(ex.Message.ToString, "Error Message")
			' 0 is the failure signal for the caller, because the exception itself is only shown
			' in a message box. mvarSelezionato is not changed here.
			Inserisci = 0
		Finally
			connD_DOMANDE.Close()
		End Try
	End Function

    ''' <summary>
    ''' An id of 0 skips the delete entirely. Otherwise EliminaRecord receives the table name and
    ''' the id, and then the in-memory fields are cleared whatever the delete did.
    ''' </summary>
    Public Sub Elimina(xid As Long)

        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If

    End Sub


	Public Sub AggiornaValidazione()
		' Works on whatever values the fields hold now, so load or set them first. With ID 0
		' neither the derivation nor the UPDATE happens.
		If mvarID <> 0 Then
			' R_RISPOSTA is derived here and overwrites any text already held. It becomes "SI"
			' when R_SI is True, or when A_SI is True with the intervention completed, and "NO" in
			' every other case.
			If mvarR_SI = True Then
				mvarR_RISPOSTA = "SI"
			Else
				If mvarA_SI = True Then
					If (mvarA_INTERVENTO = True And mvarA_COMPLETATO = True) Then
						mvarR_RISPOSTA = "SI"
					Else
						mvarR_RISPOSTA = "NO"
					End If
				Else
					mvarR_RISPOSTA = "NO"
				End If
			End If
			' Validation depends only on RICHIESTA, R_SI, A_SI and A_COMPLETATO. A_INTERVENTO
			' affects only R_RISPOSTA above. Example: RICHIESTA True, A_SI True, A_COMPLETATO
			' False gives VALIDATO False with "INTERVENTO ESTERNO NON COMPLETATO". If RICHIESTA is
			' False, the row is always validated.
			If mvarRICHIESTA = True Then
				If mvarA_SI = False Then
					If mvarR_SI = True Then
						mvarVALIDATO = True
						mvarNOTA_VALIDAZIONE = "RISPOSTA A DOMANDA RICHIESTA EFFETTUATA"
					Else
						mvarVALIDATO = False
						mvarNOTA_VALIDAZIONE = "MANCATA RISPOSTA A DOMANDA RICHIESTA"
					End If
				Else
					' A_SI is already True in this branch, so A_COMPLETATO alone decides the
					' outcome.
					If mvarA_SI = True And mvarA_COMPLETATO = True Then
						mvarVALIDATO = True
						mvarNOTA_VALIDAZIONE = "INTERVENTO ESTERNO COMPLETATO"
					Else
						mvarVALIDATO = False
						mvarNOTA_VALIDAZIONE = "INTERVENTO ESTERNO NON COMPLETATO"
					End If
				End If
			Else
				mvarVALIDATO = True
				mvarNOTA_VALIDAZIONE = "RISPOSTA NON RICHIESTA"
			End If


			' Persists only R_RISPOSTA, VALIDATO and NOTA_VALIDAZIONE. Other field changes still
			' need Registra. If the UPDATE fails, the fields in memory keep their new values
			' anyway.
			Dim sql As String = String.Empty
			sql = sql & "UPDATE  " & mvarTableName.ToString() & " SET "
			sql = sql & "R_RISPOSTA=@colRISPOSTA, "
			sql = sql & "VALIDATO=@colVALIDATO, "
			sql = sql & "NOTA_VALIDAZIONE=@colNOTA_VALIDAZIONE "
			' The parameter name @colRISPOSTA differs from the column name but is bound to
			' R_RISPOSTA here.
			sql = sql & "WHERE ID=" & mvarID.ToString()
			Dim update_cmd As New SqlClient.SqlCommand()
			With update_cmd
				.Connection = connD_DOMANDE
				.CommandType = CommandType.Text
				.CommandText = sql
			End With
			With update_cmd
				.Parameters.AddWithValue("@colRISPOSTA", mvarR_RISPOSTA)
				.Parameters.AddWithValue("@colVALIDATO", mvarVALIDATO)
				.Parameters.AddWithValue("@colNOTA_VALIDAZIONE", mvarNOTA_VALIDAZIONE)
			End With
			Try
				connD_DOMANDE.Open()
				update_cmd.ExecuteNonQuery()
			Catch ex As Exception
				MessageBox.Show(ex.Message.ToString, "Error Message")
			Finally
				connD_DOMANDE.Close()
			End Try
		End If
	End Sub
End Class
