Option Strict Off
Option Explicit On

Partial Public Class tellavikdbDataSet
    Inherits Global.System.Data.DataSet
    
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
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspercorsoNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.percorsoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpercorsoNull()
            Me(Me.tableconfigura.percorsoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.numeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroNull()
            Me(Me.tableconfigura.numeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprefissoNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.prefissoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprefissoNull()
            Me(Me.tableconfigura.prefissoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnoteNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnoteNull()
            Me(Me.tableconfigura.noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsscadenzaNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.scadenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetscadenzaNull()
            Me(Me.tableconfigura.scadenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslicenzaNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.licenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlicenzaNull()
            Me(Me.tableconfigura.licenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreferenteNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.referenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreferenteNull()
            Me(Me.tableconfigura.referenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontattoNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.contattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontattoNull()
            Me(Me.tableconfigura.contattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstempoNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.tempoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettempoNull()
            Me(Me.tableconfigura.tempoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStampanteNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.StampanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStampanteNull()
            Me(Me.tableconfigura.StampanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoStampnateNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.TipoStampnateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoStampnateNull()
            Me(Me.tableconfigura.TipoStampnateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColonneNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.ColonneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColonneNull()
            Me(Me.tableconfigura.ColonneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaratteriNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.CaratteriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaratteriNull()
            Me(Me.tableconfigura.CaratteriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizione2Null() As Boolean
            Return Me.IsNull(Me.tableconfigura.Descrizione2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizione2Null()
            Me(Me.tableconfigura.Descrizione2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableconfigura.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscapNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.capColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcapNull()
            Me(Me.tableconfigura.capColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalitaNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.LocalitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalitaNull()
            Me(Me.tableconfigura.LocalitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableconfigura.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCortesiaNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.CortesiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCortesiaNull()
            Me(Me.tableconfigura.CortesiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCortesia1Null() As Boolean
            Return Me.IsNull(Me.tableconfigura.Cortesia1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCortesia1Null()
            Me(Me.tableconfigura.Cortesia1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeratoreNull() As Boolean
            Return Me.IsNull(Me.tableconfigura.NumeratoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeratoreNull()
            Me(Me.tableconfigura.NumeratoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CodiciIvaRow
        Inherits Global.System.Data.DataRow
        
        Private tableCodiciIva As CodiciIvaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodiciIva = CType(Me.Table,CodiciIvaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodiciIva.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'CodiciIva' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiciIva.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCodiciIva.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCodiciIva.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodiciIva.IvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Iva' nella tabella 'CodiciIva' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiciIva.IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValoreIva() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCodiciIva.ValoreIvaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValoreIva' nella tabella 'CodiciIva' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiciIva.ValoreIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableCodiciIva.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableCodiciIva.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableCodiciIva.IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaNull()
            Me(Me.tableCodiciIva.IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreIvaNull() As Boolean
            Return Me.IsNull(Me.tableCodiciIva.ValoreIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreIvaNull()
            Me(Me.tableCodiciIva.ValoreIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CodiceErroreRow
        Inherits Global.System.Data.DataRow
        
        Private tableCodiceErrore As CodiceErroreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodiceErrore = CType(Me.Table,CodiceErroreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCodiceErrore.CodiceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'CodiceErrore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceErrore.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodiceErrore.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'CodiceErrore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceErrore.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCodiceErrore.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCodiceErrore.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property note() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodiceErrore.noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'note' nella tabella 'CodiceErrore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodiceErrore.noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableCodiceErrore.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableCodiceErrore.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableCodiceErrore.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableCodiceErrore.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnoteNull() As Boolean
            Return Me.IsNull(Me.tableCodiceErrore.noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnoteNull()
            Me(Me.tableCodiceErrore.noteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class scontrinoRow
        Inherits Global.System.Data.DataRow
        
        Private tablescontrino As scontrinoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablescontrino = CType(Me.Table,scontrinoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablescontrino.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablescontrino.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ora() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.oraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ora' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.oraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property progressivo() As String
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.progressivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'progressivo' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.progressivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.numeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'numero' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.numeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idinvio() As String
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.idinvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idinvio' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.idinvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property righescontrino() As String
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.righescontrinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'righescontrino' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.righescontrinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property righeinvio() As String
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.righeinvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'righeinvio' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.righeinvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property risposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.rispostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'risposta' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.rispostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property errore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.erroreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'errore' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.erroreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datainvio() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.datainvioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'datainvio' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.datainvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totale() As String
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.totaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'totale' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.totaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property annullato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.annullatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'annullato' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.annullatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property progressivoann() As String
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.progressivoannColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'progressivoann' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.progressivoannColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataann() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.dataannColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dataann' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.dataannColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property note() As String
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'note' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDScontrino() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescontrino.IDScontrinoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDScontrino' nella tabella 'scontrino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescontrino.IDScontrinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tablescontrino.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tablescontrino.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoraNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.oraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoraNull()
            Me(Me.tablescontrino.oraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprogressivoNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.progressivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprogressivoNull()
            Me(Me.tablescontrino.progressivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroNull() As Boolean
            Return Me.IsNull(Me.tablescontrino.numeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroNull()
            Me(Me.tablescontrino.numeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        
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
    
End Class
