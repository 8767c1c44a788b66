#If Not wpf Then
Namespace CydeVelAgenda
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AptForm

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

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.chkAllDay.Properties.BeginInit()
        Me.edtStartDate.Properties.VistaTimeProperties.BeginInit()
        Me.edtStartDate.Properties.BeginInit()
        Me.edtEndDate.Properties.VistaTimeProperties.BeginInit()
        Me.edtEndDate.Properties.BeginInit()
        CType(Me.edtStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtEndTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.edtLabel.Properties.BeginInit()
        Me.edtShowTimeAs.Properties.BeginInit()
        Me.tbSubject.Properties.BeginInit()
        Me.edtResource.Properties.BeginInit()
        CType(Me.edtResources.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.chkReminder.Properties.BeginInit()
        Me.tbDescription.Properties.BeginInit()
        Me.cbReminder.Properties.BeginInit()
        Me.tbLocation.Properties.BeginInit()
        Me.SuspendLayout()
        '
        'btnRecurrence
        '
        Me.btnRecurrence.Location = New System.Drawing.Point(288, 348)
        '
        'edtStartDate
        '
        Me.edtStartDate.EditValue = New Date(2005, 3, 31, 0, 0, 0, 0)
        Me.edtStartDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'edtEndDate
        '
        Me.edtEndDate.EditValue = New Date(2005, 3, 31, 0, 0, 0, 0)
        Me.edtEndDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'edtStartTime
        '
        Me.edtStartTime.EditValue = New Date(2005, 3, 31, 0, 0, 0, 0)
        '
        'edtEndTime
        '
        Me.edtEndTime.EditValue = New Date(2005, 3, 31, 0, 0, 0, 0)
        '
        'tbSubject
        '
        Me.tbSubject.Properties.MaxLength = 50
        '
        'tbLocation
        '
        Me.tbLocation.Properties.MaxLength = 50
        '
        'AptForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(528, 382)
        Me.Name = "AptForm"
        Me.chkAllDay.Properties.EndInit()
        Me.edtStartDate.Properties.VistaTimeProperties.EndInit()
        Me.edtStartDate.Properties.EndInit()
        Me.edtEndDate.Properties.VistaTimeProperties.EndInit()
        Me.edtEndDate.Properties.EndInit()
        CType(Me.edtStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtEndTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.edtLabel.Properties.EndInit()
        Me.edtShowTimeAs.Properties.EndInit()
        Me.tbSubject.Properties.EndInit()
        Me.edtResource.Properties.EndInit()
        CType(Me.edtResources.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.chkReminder.Properties.EndInit()
        Me.tbDescription.Properties.EndInit()
        Me.cbReminder.Properties.EndInit()
        Me.tbLocation.Properties.EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
#End If
