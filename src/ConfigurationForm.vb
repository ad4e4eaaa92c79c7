' Designer half of a configuration window: it declares the ShowMessage and SetMenuState events and
' builds a Jet OLE DB connection string to an .mdb file in the folder GetDBPath returns.
Imports System.Data.OleDb
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ConfigurationForm
    Inherits System.Windows.Forms.Form

    Public Event ShowMessage As ShowMessageEventHandler
    Public Event SetMenuState As SetMenuStateEventHandler
    ''' <summary>
    ''' Built once per instance during field initialisation, before the constructor body runs, so
    ''' GetDBPath is read at that moment.
    ''' </summary>
    Dim DatabaseConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetDBPath() & "\ZalrinexLinearisationsProdRelease.mdb;"
    Dim IsLoading As Boolean = False
    Dim aLinearisation As New Linearisation

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the designer's controls already exist.
        MoveWindowsWhenUndocked(Me)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base form release its handle even if disposing components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose and only if the designer created
            ' a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CurrentLinearisationValue As RenrirenLabel
    Friend WithEvents tlpConfigHost As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpConfigIModule As TableLayoutPanel
    Friend WithEvents tlpGasSelection As TableLayoutPanel
    Friend WithEvents ConfigHostPrompt As RalvoTra.Renriren.Button
    Friend WithEvents ttHelp As System.Windows.Forms.ToolTip
    Friend WithEvents ConfigIDValue As RenrirenTextBox
    Friend WithEvents OutputTypeTxt As RenrirenTextBox
End Class
