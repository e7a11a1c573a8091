<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRxAnalisi
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BtnStart = New System.Windows.Forms.Button()
        Me.BtnStop = New System.Windows.Forms.Button()
        Me.ListaTarature = New System.Windows.Forms.ListView()
        Me.ColDTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColSens = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.TmUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'BtnStart
        '
        Me.BtnStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnStart.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStart.Location = New System.Drawing.Point(13, 351)
        Me.BtnStart.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.Size = New System.Drawing.Size(123, 46)
        Me.BtnStart.TabIndex = 1
        Me.BtnStart.Text = "Start"
        Me.BtnStart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnStart.UseVisualStyleBackColor = True
        '
        'BtnStop
        '
        Me.BtnStop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnStop.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStop.Location = New System.Drawing.Point(256, 351)
        Me.BtnStop.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnStop.Name = "BtnStop"
        Me.BtnStop.Size = New System.Drawing.Size(123, 46)
        Me.BtnStop.TabIndex = 2
        Me.BtnStop.Text = "Stop"
        Me.BtnStop.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnStop.UseVisualStyleBackColor = True
        '
        'ListaTarature
        '
        Me.ListaTarature.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.ListaTarature.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColDTime, Me.ColSens})
        Me.ListaTarature.FullRowSelect = True
        Me.ListaTarature.GridLines = True
        Me.ListaTarature.Location = New System.Drawing.Point(13, 12)
        Me.ListaTarature.MultiSelect = False
        Me.ListaTarature.Name = "ListaTarature"
        Me.ListaTarature.Size = New System.Drawing.Size(366, 332)
        Me.ListaTarature.TabIndex = 3
        Me.ListaTarature.UseCompatibleStateImageBehavior = False
        Me.ListaTarature.View = System.Windows.Forms.View.Details
        '
        'ColDTime
        '
        Me.ColDTime.Text = "Alarm delay time"
        Me.ColDTime.Width = 165
        '
        'ColSens
        '
        Me.ColSens.Text = "Alarm sensitivity"
        Me.ColSens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColSens.Width = 165
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.White
        Me.LblMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblMsg.Location = New System.Drawing.Point(13, 412)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(366, 103)
        Me.LblMsg.TabIndex = 86
        '
        'TmUpdate
        '
        '
        'FrmRxAnalisi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 524)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.ListaTarature)
        Me.Controls.Add(Me.BtnStop)
        Me.Controls.Add(Me.BtnStart)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "FrmRxAnalisi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Intrusion analysis"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents BtnStop As System.Windows.Forms.Button
    Friend WithEvents ListaTarature As System.Windows.Forms.ListView
    Friend WithEvents ColDTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColSens As System.Windows.Forms.ColumnHeader
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents TmUpdate As System.Windows.Forms.Timer
End Class
