<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitConverter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MixedRadioButton = New System.Windows.Forms.RadioButton()
        Me.ScientificRadioButton = New System.Windows.Forms.RadioButton()
        Me.FixedRadioButton = New System.Windows.Forms.RadioButton()
        Me.DecimalComboBox = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        Me.Controls.Add(Me.MixedRadioButton)
        Me.Controls.Add(Me.ScientificRadioButton)
        Me.Controls.Add(Me.FixedRadioButton)
        Me.Controls.Add(Me.DecimalComboBox)
        Me.Name = "UnitConverter"
        Me.Text = "UnitConverter"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MixedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ScientificRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FixedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DecimalComboBox As System.Windows.Forms.ComboBox
End Class
