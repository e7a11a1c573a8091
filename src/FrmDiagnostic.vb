' Designer-generated partial class for a Windows Forms diagnostic window, holding one field per
' control it hosts. Labels and picture boxes are arranged under group boxes to show read-back
' values and states. Check boxes, radio buttons and two TCS.TCSEdit2005 edits take settings, and
' several buttons act on them. A timer is also hosted. The constructor must build the controls
' before any field is used, and Dispose releases the component container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDiagnostic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public and starting at 0, so any code holding a reference to the form can set it before or
    ''' after showing it.
    ''' </summary>
    Public NrColonnina As Integer = 0

    ''' <summary>
    ''' InitializeComponent assigns every WithEvents field below; until it runs they are Nothing and
    ''' any Handles-based event handlers stay unattached.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base Form releases its window handle and child controls even
        ' if disposing the component container throws.
        Try
            ' disposing is False on the finalizer path, where managed objects must not be touched;
            ' components stays Nothing when no non-visual component was registered, so the check
            ' avoids a NullReferenceException.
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
    ''' WithEvents lets handlers bind with Handles clauses, and assigning a new instance to a field
    ''' moves those handlers to it; Friend exposes the controls to the rest of the assembly.
    ''' </summary>
    Friend WithEvents InTxAVSAnt As System.Windows.Forms.Label
    Friend WithEvents InTxAVFAnt As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents InTxAVOutVol As System.Windows.Forms.Label
    Friend WithEvents LblTxAVBatVol As System.Windows.Forms.Label
    Friend WithEvents LblTxAVSupVol As System.Windows.Forms.Label
    Friend WithEvents LblTxAVModSup As System.Windows.Forms.Label
    Friend WithEvents LblTxAVSAnt As System.Windows.Forms.Label
    Friend WithEvents LblTxAVFAnt As System.Windows.Forms.Label
    Friend WithEvents LblTxAVOutVol As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents InTxSeFreq As System.Windows.Forms.Label
    Friend WithEvents PBTxSeBatConn As System.Windows.Forms.PictureBox
    Friend WithEvents PBTxSeSAnt As System.Windows.Forms.PictureBox
    Friend WithEvents PBTxSeTxOff As System.Windows.Forms.PictureBox
    Friend WithEvents LblTxSeFreq As System.Windows.Forms.Label
    Friend WithEvents LblTxSeBatConn As System.Windows.Forms.Label
    Friend WithEvents LblTxSeSAnt As System.Windows.Forms.Label
    Friend WithEvents LblTxSeTxOff As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PBTxStBatErr As System.Windows.Forms.PictureBox
    Friend WithEvents PBTxStSupErr As System.Windows.Forms.PictureBox
    Friend WithEvents PBTxStError As System.Windows.Forms.PictureBox
    Friend WithEvents PBTxStTamper As System.Windows.Forms.PictureBox
    Friend WithEvents PBTxStExtOff As System.Windows.Forms.PictureBox
    Friend WithEvents PBTxStOutErr As System.Windows.Forms.PictureBox
    Friend WithEvents LblTxStExtOff As System.Windows.Forms.Label
    Friend WithEvents LblTxStOutErr As System.Windows.Forms.Label
    Friend WithEvents LblTxStBatErr As System.Windows.Forms.Label
    Friend WithEvents LblTxStSupErr As System.Windows.Forms.Label
    Friend WithEvents LblTxStError As System.Windows.Forms.Label
    Friend WithEvents LblTxStTamper As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update these labels
    ''' and picture boxes without Invoke, but a slow handler blocks the form.
    ''' </summary>
    Friend WithEvents TmGrafica As System.Windows.Forms.Timer
    Friend WithEvents GBoxTxDiagn As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkRxSeOff As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRxSeTest As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRxSeLSens As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRxSeBalIn As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRxSeUDTest As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRxSeBatCon As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Radio buttons sharing one parent container are mutually exclusive, so at most one of a set
    ''' checks at a time.
    ''' </summary>
    Friend WithEvents RBtnRxFreq4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnRxFreq3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnRxFreq2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnRxFreq1 As System.Windows.Forms.RadioButton
    Friend WithEvents BtnInviaRx As System.Windows.Forms.Button
    Friend WithEvents LblRxASens As System.Windows.Forms.Label
    Friend WithEvents LblRxADTime As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkTxSeOnOff As System.Windows.Forms.CheckBox
    Friend WithEvents ChkTxSeBatCon As System.Windows.Forms.CheckBox
    Friend WithEvents BtnInviaTx As System.Windows.Forms.Button
    Friend WithEvents RBtnTxFreq4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnTxFreq3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnTxFreq2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnTxFreq1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These two edit fields use a control type outside System.Windows.Forms, so their events and
    ''' properties come from that library rather than the standard TextBox.
    ''' </summary>
    Friend WithEvents TxtRxASens As TCS.TCSEdit2005
    Friend WithEvents TxtRxADTime As TCS.TCSEdit2005
    Friend WithEvents BtnAnalisi As System.Windows.Forms.Button
    Friend WithEvents BtnLogging As System.Windows.Forms.Button
End Class
