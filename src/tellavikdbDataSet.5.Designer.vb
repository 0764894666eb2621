Partial Public Class tellavikdbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TestaScontrinoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TestaScontrinoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TestaScontrinoDataTable = CType(MyBase.Clone, TestaScontrinoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TestaScontrinoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProgressivo = MyBase.Columns("Progressivo")
            Me.columnIDScontrino = MyBase.Columns("IDScontrino")
            Me.columnNScontrino = MyBase.Columns("NScontrino")
            Me.columnSubTotale = MyBase.Columns("SubTotale")
            Me.columnTotale = MyBase.Columns("Totale")
            Me.columnDiCuiIva = MyBase.Columns("DiCuiIva")
            Me.columnContante = MyBase.Columns("Contante")
            Me.columnResto = MyBase.Columns("Resto")
            Me.columnLotteria = MyBase.Columns("Lotteria")
            Me.columnData = MyBase.Columns("Data")
            Me.columnNonRiscosso = MyBase.Columns("NonRiscosso")
            Me.columnmessaggi = MyBase.Columns("messaggi")
            Me.columnElettronico = MyBase.Columns("Elettronico")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnProgressivo = New Global.System.Data.DataColumn("Progressivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgressivo)
            Me.columnIDScontrino = New Global.System.Data.DataColumn("IDScontrino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDScontrino)
            Me.columnNScontrino = New Global.System.Data.DataColumn("NScontrino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNScontrino)
            Me.columnSubTotale = New Global.System.Data.DataColumn("SubTotale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotale)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.columnDiCuiIva = New Global.System.Data.DataColumn("DiCuiIva", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiCuiIva)
            Me.columnContante = New Global.System.Data.DataColumn("Contante", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContante)
            Me.columnResto = New Global.System.Data.DataColumn("Resto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResto)
            Me.columnLotteria = New Global.System.Data.DataColumn("Lotteria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLotteria)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnNonRiscosso = New Global.System.Data.DataColumn("NonRiscosso", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonRiscosso)
            Me.columnmessaggi = New Global.System.Data.DataColumn("messaggi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmessaggi)
            Me.columnElettronico = New Global.System.Data.DataColumn("Elettronico", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElettronico)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnProgressivo.MaxLength = 255
            Me.columnLotteria.MaxLength = 255
            Me.columnmessaggi.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTestaScontrinoRow() As TestaScontrinoRow
            Return CType(Me.NewRow, TestaScontrinoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TestaScontrinoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TestaScontrinoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TestaScontrinoRowChangedEvent) Is Nothing) Then
                RaiseEvent TestaScontrinoRowChanged(Me, New TestaScontrinoRowChangeEvent(CType(e.Row, TestaScontrinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TestaScontrinoRowChangingEvent) Is Nothing) Then
                RaiseEvent TestaScontrinoRowChanging(Me, New TestaScontrinoRowChangeEvent(CType(e.Row, TestaScontrinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TestaScontrinoRowDeletedEvent) Is Nothing) Then
                RaiseEvent TestaScontrinoRowDeleted(Me, New TestaScontrinoRowChangeEvent(CType(e.Row, TestaScontrinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TestaScontrinoRowDeletingEvent) Is Nothing) Then
                RaiseEvent TestaScontrinoRowDeleting(Me, New TestaScontrinoRowChangeEvent(CType(e.Row, TestaScontrinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTestaScontrinoRow(ByVal row As TestaScontrinoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As tellavikdbDataSet = New tellavikdbDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TestaScontrinoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class configuraRow
        Inherits Global.System.Data.DataRow
        
        Private tableconfigura As configuraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableconfigura = CType(Me.Table,configuraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableconfigura.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableconfigura.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartitaIva() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.PartitaIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PartitaIva' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.PartitaIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apiKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.apiKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'apiKey' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.apiKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Password' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property services() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'services' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property percorso() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.percorsoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'percorso' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.percorsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.numeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'numero' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.numeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prefisso() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.prefissoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prefisso' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.prefissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property note() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'note' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property scadenza() As Date
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.scadenzaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'scadenza' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.scadenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property licenza() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.licenzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'licenza' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.licenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property referente() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.referenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'referente' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.referenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.contattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'contatto' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.contattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tempo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.tempoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tempo' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.tempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stampante() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.StampanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stampante' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.StampanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoStampnate() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.TipoStampnateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoStampnate' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.TipoStampnateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colonne() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.ColonneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Colonne' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.ColonneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caratteri() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.CaratteriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Caratteri' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.CaratteriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione2() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.Descrizione2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione2' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.Descrizione2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cap() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.capColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cap' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.capColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localita() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.LocalitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Localita' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.LocalitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cortesia() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.CortesiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cortesia' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.CortesiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cortesia1() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.Cortesia1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cortesia1' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.Cortesia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numeratore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfigura.NumeratoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Numeratore' nella tabella 'configura' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfigura.NumeratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableconfigura.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartitaIvaNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.PartitaIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartitaIvaNull()
            Me(Me.tableconfigura.PartitaIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsapiKeyNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.apiKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetapiKeyNull()
            Me(Me.tableconfigura.apiKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tableconfigura.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsservicesNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.servicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetservicesNull()
            Me(Me.tableconfigura.servicesColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
