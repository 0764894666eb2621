Imports System.Net
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports System.Net.Mail
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmTellaVik
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so any handler with a Handles clause on this field follows whatever
    ''' instance the field holds. Assigning a new WebClient moves those handlers to it. The
    ''' initializer runs when the form is constructed, before InitializeComponent.
    ''' </summary>
    Private WithEvents wClient As New Net.WebClient

    ''' <summary>
    ''' No control field below refers to a live control until InitializeComponent returns, so any
    ''' setup code that touches controls must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        StampaMono.Usa(PrtDocumento, PrtErrore, PrtOpen, PrtRicevuta)
    End Sub

    Private Caricato As Boolean = False

    ''' <summary>
    ''' Mono raises Load again each time the window handle is recreated, as a change of
    ''' ShowInTaskbar does (AttivaServer, BtuChiudi); .NET raises it once. FrmTellaVik_Load runs
    ''' once.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        If Caricato Then Exit Sub
        Caricato = True
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>
    ''' Mono also sets each bound control again from the configura row as it was loaded when the
    ''' handle is recreated (ShowInTaskbar in AttivaServer(0)), which took the counters
    ''' (NumeratoreVal, LblNumeratore) and TimerVal back; .NET leaves the controls as they are.
    ''' Their values are written into the row first.
    ''' </summary>
    Protected Overrides Sub OnHandleDestroyed(ByVal e As EventArgs)
        If RecreatingHandle Then
            For Each legame As Binding In BindingContext(ConfiguraBindingSource).Bindings
                legame.WriteValue()
            Next
        End If
        MyBase.OnHandleDestroyed(e)
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base class still releases its window handle and child
        ' controls even if disposing the container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be gone, so the container is touched only on an explicit
            ' Dispose. The container stays Nothing when no component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes the controls in its Controls collection, which is why they
            ' are not disposed one by one here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
End Class
