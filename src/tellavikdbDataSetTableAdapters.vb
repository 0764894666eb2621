Imports Mono.Data.Sqlite

Namespace tellavikdbDataSetTableAdapters

    ''' <summary>
    ''' Common part of the table adapters: the connection from My.Settings and the commands, with
    ''' "?" parameters bound in order. The database is SQLite (in place of the Access file); a new,
    ''' empty file gets the tables of tellavikdb.sql when it is first opened.
    ''' </summary>
    Public MustInherit Class SqliteTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Holds the one connection that every command of this adapter shares. The Connection
        ''' getter creates it on first use. Comando opens it, and each query helper closes it again
        ''' in its Finally block, so it stays open only for a single query.
        ''' </summary>
        Private _connection As SqliteConnection

        ''' <summary>
        ''' When True (the default), FillQuery empties the target DataTable before filling, so a
        ''' Fill replaces the rows already there. When False, the rows of the query are added to the
        ''' rows already in the table.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' The getter builds the connection from the tellavikdbConnectionString setting only the
        ''' first time and then keeps returning it. The setter lets a caller put in another
        ''' connection, which all later commands then use. Neither accessor opens the connection.
        ''' </summary>
        Friend Property Connection() As SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New SqliteConnection(Global.TellaVik.My.MySettings.Default.tellavikdbConnectionString)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As SqliteConnection)
                Me._connection = value
            End Set
        End Property

        ''' <summary>
        ''' Builds a command on the shared connection and binds valori as unnamed parameters in
        ''' array order. Their order must therefore match the order of the "?" marks in sql. If the
        ''' connection is closed, it is opened here and the schema check below runs. The caller must
        ''' close the connection afterwards, as FillQuery, ExecuteQuery and ScalarQuery do.
        ''' </summary>
        Private Function Comando(ByVal sql As String, ByVal valori() As Object) As SqliteCommand
            Dim command As New SqliteCommand(sql, Me.Connection)
            For Each valore As Object In valori
                ' A Nothing argument is bound as DBNull, so it is written as SQL NULL. Because the
                ' parameters have no names, they pair with the "?" marks by position. For example,
                ' in StampanteUpdate, Caratteri fills the first mark and TipoStampnate the fourth.
                command.Parameters.Add(New SqliteParameter() With {.Value = If(valore, DBNull.Value)})
            Next
            ' The schema check runs only when this call opens the connection. A connection that is
            ' already open skips it, so the check costs one extra query per open, not one per
            ' command.
            If (Me.Connection.State = ConnectionState.Closed) Then
                Me.Connection.Open()
                ' The presence of an object named configura in sqlite_master is taken as the sign
                ' that the whole schema exists. A database that has that table is never given the
                ' rest of tellavikdb.sql.
                Dim tabelle As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master WHERE name = 'configura'", Me.Connection)
                ' When the count is zero, the full text of tellavikdb.sql from the program's base
                ' directory is run as one command text on the still-open connection. If that file
                ' is missing or its SQL fails, the exception leaves the query helper after its
                ' Finally has closed the connection. The next call then opens the connection and
                ' tries again.
                If (CLng(tabelle.ExecuteScalar()) = 0) Then
                    tabelle.CommandText = Global.System.IO.File.ReadAllText(Global.System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tellavikdb.sql"))
                    tabelle.ExecuteNonQuery()
                End If
            End If
            Return command
        End Function

        ''' <summary>
        ''' Clears the table first if ClearBeforeFill is set, then lets a SqliteDataAdapter run the
        ''' select. It returns the number of rows the adapter added. The Finally closes the
        ''' connection even when the select or the schema setup throws.
        ''' </summary>
        Protected Function FillQuery(ByVal dataTable As DataTable, ByVal sql As String, ByVal ParamArray valori() As Object) As Integer
            Try
                If (Me.ClearBeforeFill = True) Then
                    dataTable.Clear()
                End If
                ' Comando has already opened the connection, so the data adapter's Fill leaves it
                ' open, because a DbDataAdapter closes only connections it opened itself. Closing
                ' it is left to the Finally below.
                Return New SqliteDataAdapter(Me.Comando(sql, valori)).Fill(dataTable)
            Finally
                Me.Connection.Close()
            End Try
        End Function

        ''' <summary>
        ''' Returns the affected-row count that ExecuteNonQuery reports for an INSERT or UPDATE. An
        ''' UPDATE that matches nothing returns 0 and is not treated as an error.
        ''' </summary>
        Protected Function ExecuteQuery(ByVal sql As String, ByVal ParamArray valori() As Object) As Integer
            Try
                Return Me.Comando(sql, valori).ExecuteNonQuery()
            Finally
                Me.Connection.Close()
            End Try
        End Function

        ''' <summary>
        ''' Returns the first column of the first row without converting it. For COUNT(*), SQLite
        ''' gives a 64-bit integer, so callers convert it themselves, as ContaConfigura does with
        ''' CInt.
        ''' </summary>
        Protected Function ScalarQuery(ByVal sql As String, ByVal ParamArray valori() As Object) As Object
            Try
                Return Me.Comando(sql, valori).ExecuteScalar()
            Finally
                Me.Connection.Close()
            End Try
        End Function
    End Class

    Partial Public Class configuraTableAdapter
        Inherits SqliteTableAdapter

        Public Overridable Function Fill(ByVal dataTable As tellavikdbDataSet.configuraDataTable) As Integer
            Return Me.FillQuery(dataTable, "SELECT * FROM configura")
        End Function

        Public Overridable Function ContaConfigura() As Integer
            ' On a database that has just been created from tellavikdb.sql, this count is 0 until
            ' InsertConfigura has run.
            Return CInt(Me.ScalarQuery("SELECT COUNT(*) FROM configura"))
        End Function

        Public Overridable Function InsertConfigura(ByVal tempo As Integer) As Integer
            ' Inserts a row with only tempo set, so the other columns get the defaults of the
            ' table definition. Each call adds one more row.
            Return Me.ExecuteQuery("INSERT INTO configura (tempo) VALUES (?)", tempo)
        End Function

        Public Overridable Function UpdateNumero(ByVal numero As Integer) As Integer
            ' There is no WHERE clause, so every row in configura is changed. This applies to
            ' every Update method of this adapter, including StampanteUpdate and UpdateConfigura.
            Return Me.ExecuteQuery("UPDATE configura SET numero = ?", numero)
        End Function

        Public Overridable Function UpdateNumeratore(ByVal Numeratore As Integer) As Integer
            Return Me.ExecuteQuery("UPDATE configura SET Numeratore = ?", Numeratore)
        End Function

        Public Overridable Function UpdateTempo(ByVal tempo As Integer) As Integer
            Return Me.ExecuteQuery("UPDATE configura SET tempo = ?", tempo)
        End Function

        Public Overridable Function StampanteUpdate(ByVal Caratteri As String, ByVal Colonne As Integer, ByVal Stampante As String, ByVal TipoStampnate As String) As Integer
            ' The four values bind in the listed order. TipoStampnate must stay spelled as the
            ' column is.
            Return Me.ExecuteQuery("UPDATE configura SET Caratteri = ?, Colonne = ?, Stampante = ?, TipoStampnate = ?", Caratteri, Colonne, Stampante, TipoStampnate)
        End Function

        Public Overridable Function UpdateConfigura(ByVal Descrizione As String, ByVal PartitaIva As String, ByVal apiKey As String, ByVal Password As String, ByVal services As String, ByVal percorso As String, ByVal prefisso As String, ByVal scadenza As Date, ByVal referente As String, ByVal contatto As String, ByVal Descrizione2 As String, ByVal Indirizzo As String, ByVal cap As String, ByVal Localita As String, ByVal Provincia As String, ByVal Cortesia As String, ByVal Cortesia1 As String, ByVal Colonne As Integer) As Integer
            ' The eighteen values must stay in the same order as the eighteen "?" marks. Password
            ' is written in square brackets, a form of identifier quoting that SQLite accepts.
            ' scadenza is bound as a Date parameter.
            Return Me.ExecuteQuery("UPDATE configura SET Descrizione = ?, PartitaIva = ?, apiKey = ?, [Password] = ?, services = ?, percorso = ?, prefisso = ?, scadenza = ?, referente = ?, contatto = ?, Descrizione2 = ?, Indirizzo = ?, cap = ?, Localita = ?, Provincia = ?, Cortesia = ?, Cortesia1 = ?, Colonne = ?", Descrizione, PartitaIva, apiKey, Password, services, percorso, prefisso, scadenza, referente, contatto, Descrizione2, Indirizzo, cap, Localita, Provincia, Cortesia, Cortesia1, Colonne)
        End Function
    End Class

    Partial Public Class CodiciIvaTableAdapter
        Inherits SqliteTableAdapter

        Public Overridable Function Fill(ByVal dataTable As tellavikdbDataSet.CodiciIvaDataTable) As Integer
            Return Me.FillQuery(dataTable, "SELECT * FROM CodiciIva")
        End Function

        Public Overridable Function SelezioneIva(ByVal dataTable As tellavikdbDataSet.CodiciIvaDataTable, ByVal Codice As String) As Integer
            ' With ClearBeforeFill True, the table afterwards holds only the rows whose Codice
            ' matches, which is zero rows for an unknown code.
            Return Me.FillQuery(dataTable, "SELECT * FROM CodiciIva WHERE Codice = ?", Codice)
        End Function
    End Class

    Partial Public Class CodiceErroreTableAdapter
        Inherits SqliteTableAdapter
    End Class

    Partial Public Class scontrinoTableAdapter
        Inherits SqliteTableAdapter

        Public Overridable Function Fill(ByVal dataTable As tellavikdbDataSet.scontrinoDataTable) As Integer
            Return Me.FillQuery(dataTable, "SELECT * FROM scontrino")
        End Function

        Public Overridable Function ScontrinoId(ByVal dataTable As tellavikdbDataSet.scontrinoDataTable, ByVal ID As Integer) As Integer
            ' Selects by the ID column, not by numero, which the update methods below use to find
            ' rows.
            Return Me.FillQuery(dataTable, "SELECT * FROM scontrino WHERE ID = ?", ID)
        End Function

        Public Overridable Function Insert(ByVal descrizione As String, ByVal data As Date, ByVal ora As Date, ByVal progressivo As String, ByVal numero As Integer, ByVal idinvio As String, ByVal righescontrino As String, ByVal righeinvio As String, ByVal risposta As String, ByVal errore As Integer, ByVal datainvio As Date, ByVal totale As String, ByVal annullato As Boolean, ByVal progressivoann As String, ByVal dataann As Date, ByVal note As String, ByVal IDScontrino As Integer) As Integer
            ' annullato is turned into 1 or 0 before binding, the same coding that
            ' UpdateScontrinoAnn uses. There are seventeen values, in the same order as the column
            ' list.
            Return Me.ExecuteQuery("INSERT INTO scontrino (descrizione, data, ora, progressivo, numero, idinvio, righescontrino, righeinvio, risposta, errore, datainvio, totale, annullato, progressivoann, dataann, note, IDScontrino) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", descrizione, data, ora, progressivo, numero, idinvio, righescontrino, righeinvio, risposta, errore, datainvio, totale, If(annullato, 1, 0), progressivoann, dataann, note, IDScontrino)
        End Function

        Public Overridable Function InsertScontrinoNew(ByVal numero As Integer) As Integer
            ' Creates a receipt row that holds only numero. UpdateScontrino, UpdateScontrinoNewKo
            ' and UpdateScontrinoInvio later find rows by that numero, so rows that share a numero
            ' are all changed together.
            Return Me.ExecuteQuery("INSERT INTO scontrino (numero) VALUES (?)", numero)
        End Function

        Public Overridable Function UpdateScontrino(ByVal descrizione As String, ByVal data As Date, ByVal ora As Date, ByVal righescontrino As String, ByVal righeinvio As String, ByVal idinvio As String, ByVal IDScontrino As Integer, ByVal numero As Integer) As Integer
            ' numero is the last value because it fills the WHERE mark, which comes after the
            ' seven SET marks.
            Return Me.ExecuteQuery("UPDATE scontrino SET descrizione = ?, data = ?, ora = ?, righescontrino = ?, righeinvio = ?, idinvio = ?, IDScontrino = ? WHERE numero = ?", descrizione, data, ora, righescontrino, righeinvio, idinvio, IDScontrino, numero)
        End Function

        Public Overridable Function UpdateScontrinoNewKo(ByVal datainvio As Date, ByVal errore As Integer, ByVal risposta As String, ByVal numero As Integer) As Integer
            ' Records a failed send on the rows with this numero and leaves progressivo and totale
            ' untouched.
            Return Me.ExecuteQuery("UPDATE scontrino SET datainvio = ?, errore = ?, risposta = ? WHERE numero = ?", datainvio, errore, risposta, numero)
        End Function

        Public Overridable Function UpdateScontrinoInvio(ByVal risposta As String, ByVal datainvio As Date, ByVal totale As String, ByVal progressivo As String, ByVal errore As Integer, ByVal numero As Integer) As Integer
            ' Fills in the answer of a successful send: the returned progressivo and totale, plus
            ' errore, on the rows with this numero.
            Return Me.ExecuteQuery("UPDATE scontrino SET risposta = ?, datainvio = ?, totale = ?, progressivo = ?, errore = ? WHERE numero = ?", risposta, datainvio, totale, progressivo, errore, numero)
        End Function

        Public Overridable Function UpdateScontrinoAnn(ByVal annullato As Boolean, ByVal dataann As Date, ByVal progressivoann As String, ByVal progressivo As String) As Integer
            ' Finds rows by progressivo rather than numero, and stores annullato as 1 or 0, as
            ' Insert does.
            Return Me.ExecuteQuery("UPDATE scontrino SET annullato = ?, dataann = ?, progressivoann = ? WHERE progressivo = ?", If(annullato, 1, 0), dataann, progressivoann, progressivo)
        End Function
    End Class

    Partial Public Class RigheScontrinoTableAdapter
        Inherits SqliteTableAdapter

        Public Overridable Function Fill(ByVal dataTable As tellavikdbDataSet.RigheScontrinoDataTable) As Integer
            Return Me.FillQuery(dataTable, "SELECT * FROM RigheScontrino")
        End Function

        Public Overridable Function SelectIdScontrino(ByVal dataTable As tellavikdbDataSet.RigheScontrinoDataTable, ByVal IDScontrino As Integer) As Integer
            ' Fills the table with only the lines whose IDScontrino matches, after clearing it if
            ' ClearBeforeFill is set.
            Return Me.FillQuery(dataTable, "SELECT * FROM RigheScontrino WHERE IDScontrino = ?", IDScontrino)
        End Function

        Public Overridable Function Insert(ByVal Descrizione As String, ByVal IDScontrino As Integer, ByVal NScontrino As Integer, ByVal iva As String, ByVal Prezzo As Double, ByVal Importo As Single, ByVal Quantita As Single, ByVal IvaRiga As Single) As Integer
            ' Prezzo is bound as a Double, but Importo, Quantita and IvaRiga are bound as Single,
            ' so those three carry single-precision values.
            Return Me.ExecuteQuery("INSERT INTO RigheScontrino (Descrizione, IDScontrino, NScontrino, iva, Prezzo, Importo, Quantita, IvaRiga) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", Descrizione, IDScontrino, NScontrino, iva, Prezzo, Importo, Quantita, IvaRiga)
        End Function
    End Class

    Partial Public Class TestaScontrinoTableAdapter
        Inherits SqliteTableAdapter

        Public Overridable Function Fill(ByVal dataTable As tellavikdbDataSet.TestaScontrinoDataTable) As Integer
            Return Me.FillQuery(dataTable, "SELECT * FROM TestaScontrino")
        End Function

        Public Overridable Function FillBy(ByVal dataTable As tellavikdbDataSet.TestaScontrinoDataTable) As Integer
            ' Runs the same full select as Fill.
            Return Me.Fill(dataTable)
        End Function

        Public Overridable Function SelectIdScontrino(ByVal dataTable As tellavikdbDataSet.TestaScontrinoDataTable, ByVal IDScontrino As Integer) As Integer
            Return Me.FillQuery(dataTable, "SELECT * FROM TestaScontrino WHERE IDScontrino = ?", IDScontrino)
        End Function

        Public Overridable Function Insert(ByVal Progressivo As String, ByVal IDScontrino As Integer, ByVal NScontrino As Integer, ByVal SubTotale As Single, ByVal Totale As Single, ByVal DiCuiIva As Single, ByVal Contante As Single, ByVal Resto As Single, ByVal Lotteria As String, ByVal Data As Date, ByVal NonRiscosso As Single, ByVal messaggi As String, ByVal Elettronico As Single) As Integer
            ' There are thirteen values, in the same order as the column list.
            Return Me.ExecuteQuery("INSERT INTO TestaScontrino (Progressivo, IDScontrino, NScontrino, SubTotale, Totale, DiCuiIva, Contante, Resto, Lotteria, Data, NonRiscosso, messaggi, Elettronico) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Progressivo, IDScontrino, NScontrino, SubTotale, Totale, DiCuiIva, Contante, Resto, Lotteria, Data, NonRiscosso, messaggi, Elettronico)
        End Function

        Public Overridable Function UpdateTestaScontrino(ByVal Progressivo As String, ByVal Data As Date, ByVal IDScontrino As Integer) As Integer
            ' Changes every heading row with this IDScontrino, which is the last value because it
            ' fills the WHERE mark.
            Return Me.ExecuteQuery("UPDATE TestaScontrino SET Progressivo = ?, Data = ? WHERE IDScontrino = ?", Progressivo, Data, IDScontrino)
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property configuraTableAdapter As configuraTableAdapter
        Public Property CodiciIvaTableAdapter As CodiciIvaTableAdapter
        Public Property CodiceErroreTableAdapter As CodiceErroreTableAdapter
        Public Property scontrinoTableAdapter As scontrinoTableAdapter
        Public Property RigheScontrinoTableAdapter As RigheScontrinoTableAdapter
        Public Property TestaScontrinoTableAdapter As TestaScontrinoTableAdapter

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
