Option Strict Off
Option Explicit On

Partial Public Class tellavikdbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class scontrinoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidinvioNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.idinvioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidinvioNull()
            Me(Me.tablescontrino.idinvioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrighescontrinoNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.righescontrinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrighescontrinoNull()
            Me(Me.tablescontrino.righescontrinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrigheinvioNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.righeinvioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrigheinvioNull()
            Me(Me.tablescontrino.righeinvioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrispostaNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.rispostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrispostaNull()
            Me(Me.tablescontrino.rispostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IserroreNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.erroreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeterroreNull()
            Me(Me.tablescontrino.erroreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatainvioNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.datainvioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatainvioNull()
            Me(Me.tablescontrino.datainvioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotaleNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.totaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotaleNull()
            Me(Me.tablescontrino.totaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsannullatoNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.annullatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetannullatoNull()
            Me(Me.tablescontrino.annullatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprogressivoannNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.progressivoannColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprogressivoannNull()
            Me(Me.tablescontrino.progressivoannColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataannNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.dataannColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataannNull()
            Me(Me.tablescontrino.dataannColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnoteNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnoteNull()
            Me(Me.tablescontrino.noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDScontrinoNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.IDScontrinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDScontrinoNull()
            Me(Me.tablescontrino.IDScontrinoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RigheScontrinoRow
        Inherits Global.System.Data.DataRow
        
        Private tableRigheScontrino As RigheScontrinoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRigheScontrino = CType(Me.Table,RigheScontrinoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableRigheScontrino.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableRigheScontrino.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheScontrino.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'RigheScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheScontrino.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDScontrino() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRigheScontrino.IDScontrinoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDScontrino' nella tabella 'RigheScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheScontrino.IDScontrinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NScontrino() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRigheScontrino.NScontrinoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NScontrino' nella tabella 'RigheScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheScontrino.NScontrinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheScontrino.ivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'iva' nella tabella 'RigheScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheScontrino.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezzo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRigheScontrino.PrezzoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo' nella tabella 'RigheScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheScontrino.PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRigheScontrino.ImportoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Importo' nella tabella 'RigheScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheScontrino.ImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantita() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRigheScontrino.QuantitaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Quantita' nella tabella 'RigheScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheScontrino.QuantitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IvaRiga() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRigheScontrino.IvaRigaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IvaRiga' nella tabella 'RigheScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheScontrino.IvaRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableRigheScontrino.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableRigheScontrino.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDScontrinoNull() As Boolean
            Return Me.IsNull(Me.tableRigheScontrino.IDScontrinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDScontrinoNull()
            Me(Me.tableRigheScontrino.IDScontrinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNScontrinoNull() As Boolean
            Return Me.IsNull(Me.tableRigheScontrino.NScontrinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNScontrinoNull()
            Me(Me.tableRigheScontrino.NScontrinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivaNull() As Boolean
            Return Me.IsNull(Me.tableRigheScontrino.ivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivaNull()
            Me(Me.tableRigheScontrino.ivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezzoNull() As Boolean
            Return Me.IsNull(Me.tableRigheScontrino.PrezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezzoNull()
            Me(Me.tableRigheScontrino.PrezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImportoNull() As Boolean
            Return Me.IsNull(Me.tableRigheScontrino.ImportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImportoNull()
            Me(Me.tableRigheScontrino.ImportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantitaNull() As Boolean
            Return Me.IsNull(Me.tableRigheScontrino.QuantitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantitaNull()
            Me(Me.tableRigheScontrino.QuantitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaRigaNull() As Boolean
            Return Me.IsNull(Me.tableRigheScontrino.IvaRigaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaRigaNull()
            Me(Me.tableRigheScontrino.IvaRigaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TestaScontrinoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTestaScontrino As TestaScontrinoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTestaScontrino = CType(Me.Table,TestaScontrinoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTestaScontrino.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTestaScontrino.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Progressivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.ProgressivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Progressivo' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.ProgressivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDScontrino() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.IDScontrinoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDScontrino' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.IDScontrinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NScontrino() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.NScontrinoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NScontrino' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.NScontrinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.SubTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubTotale' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.SubTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Totale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.TotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiCuiIva() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.DiCuiIvaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DiCuiIva' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.DiCuiIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contante() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.ContanteColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contante' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.ContanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resto() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.RestoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Resto' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.RestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lotteria() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.LotteriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Lotteria' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.LotteriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NonRiscosso() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.NonRiscossoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NonRiscosso' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.NonRiscossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property messaggi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.messaggiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'messaggi' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.messaggiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Elettronico() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTestaScontrino.ElettronicoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Elettronico' nella tabella 'TestaScontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestaScontrino.ElettronicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgressivoNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.ProgressivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgressivoNull()
            Me(Me.tableTestaScontrino.ProgressivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDScontrinoNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.IDScontrinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDScontrinoNull()
            Me(Me.tableTestaScontrino.IDScontrinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNScontrinoNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.NScontrinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNScontrinoNull()
            Me(Me.tableTestaScontrino.NScontrinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotaleNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.SubTotaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotaleNull()
            Me(Me.tableTestaScontrino.SubTotaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaleNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.TotaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaleNull()
            Me(Me.tableTestaScontrino.TotaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiCuiIvaNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.DiCuiIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiCuiIvaNull()
            Me(Me.tableTestaScontrino.DiCuiIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContanteNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.ContanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContanteNull()
            Me(Me.tableTestaScontrino.ContanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRestoNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.RestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRestoNull()
            Me(Me.tableTestaScontrino.RestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLotteriaNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.LotteriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLotteriaNull()
            Me(Me.tableTestaScontrino.LotteriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableTestaScontrino.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNonRiscossoNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.NonRiscossoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNonRiscossoNull()
            Me(Me.tableTestaScontrino.NonRiscossoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmessaggiNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.messaggiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmessaggiNull()
            Me(Me.tableTestaScontrino.messaggiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElettronicoNull() As Boolean
            Return Me.IsNull(Me.tableTestaScontrino.ElettronicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElettronicoNull()
            Me(Me.tableTestaScontrino.ElettronicoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class configuraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As configuraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As configuraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As configuraRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
    End Class
    
End Class
