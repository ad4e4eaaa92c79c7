' Holds the designer-managed part of a calibration window. It declares the dispose logic, the
' labels, panels, table layouts, progress bar and timer that make up its pages, and two events for
' listeners. It also keeps four BackgroundWorker fields and a 64-bit Long for mZalrinexOutputType
' as form state.
Imports DetectorsPC.Devices
Imports RalvoTra.Renriren
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CalibrationForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' The container is disposed only on an explicit Dispose call, where disposing is True,
            ' and not on finalization; the Nothing check covers a form whose designer created no
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class attach to these controls' events.
    ''' </summary>
    Friend WithEvents GasLevelPrompt As System.Windows.Forms.Label
    Friend WithEvents calWizard3 As System.Windows.Forms.Panel
    Friend WithEvents GasSupplyMessage As System.Windows.Forms.Label
    Friend WithEvents CalWizard4 As System.Windows.Forms.Panel
    Friend WithEvents GasReadingValue As System.Windows.Forms.Label
    Friend WithEvents ApplyingGasPrompt As System.Windows.Forms.Label
    Friend WithEvents CalProgress As RalvoTra.Renriren.ProgressBar
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler may touch controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents ObscurationWarning As System.Windows.Forms.Label
    Friend WithEvents ObscurationPrompt As System.Windows.Forms.Label
    Friend WithEvents tlpZeroWiz2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpZeroAdjust As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SpanWizardPanel As System.Windows.Forms.Panel
    Friend WithEvents tlpSpanWizardOne As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpSpanWizardTwo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpCalibrationPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CalWizardPanel As System.Windows.Forms.Panel
    Friend WithEvents tlpCalWizard1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpCalWizard2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpCalWizard4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpCalWizard3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpZeroMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ZeroPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AnalogueOutputUpdateInfoPrompt As System.Windows.Forms.Label

    Public Event ShowMessage As ShowMessageEventHandler

    Public Event SetMenuState As SetMenuStateEventHandler

    ''' <summary>
    ''' DoWork runs on a thread-pool thread. ProgressChanged and RunWorkerCompleted are raised
    ''' through the starting thread's synchronization context, which is the UI thread when a worker
    ''' is started from it.
    ''' </summary>
    Private Timer1Thread As System.ComponentModel.BackgroundWorker
    Private Timer2Thread As System.ComponentModel.BackgroundWorker
    Private Timer3Thread As System.ComponentModel.BackgroundWorker
    Private Timer4Thread As System.ComponentModel.BackgroundWorker
    Private mZalrinexOutputType As Long
End Class
