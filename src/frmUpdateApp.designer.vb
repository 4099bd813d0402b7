<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdateApp
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnComprobarActualizaciones = New DevComponents.DotNetBar.ButtonX()
        Me.sfdGuardarDescarga = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'btnComprobarActualizaciones
        '
        Me.btnComprobarActualizaciones.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnComprobarActualizaciones.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnComprobarActualizaciones.Location = New System.Drawing.Point(12, 303)
        Me.btnComprobarActualizaciones.Name = "btnComprobarActualizaciones"
        Me.btnComprobarActualizaciones.Size = New System.Drawing.Size(96, 35)
        Me.btnComprobarActualizaciones.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnComprobarActualizaciones.TabIndex = 0
        Me.btnComprobarActualizaciones.Text = "Comprobar actualización"
        '
        'frmUpdateApp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 350)
        Me.Controls.Add(Me.btnComprobarActualizaciones)
        Me.DoubleBuffered = True
        Me.Name = "frmUpdateApp"
        Me.Text = "frmUpdateApp"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnComprobarActualizaciones As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sfdGuardarDescarga As System.Windows.Forms.SaveFileDialog
End Class
