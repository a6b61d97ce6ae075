Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaBandejas
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaBandejas))
        Me.datapendiente = New System.Windows.Forms.DataGridView
        Me.atributo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cod_estado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.destino = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FECHA_INGRESO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GLOSA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDOC_FECH_INGR_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NOMBRE_COMPRADOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NRO_ATENCION = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NRO_COMERCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NRO_PROVISORIO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pk = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PROCEDENCIA_MERCANCIA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RUT_COMPRADOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIPO_DOCUMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIA_INGRESO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODIGO_ESTADO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CUENTA_USUARIO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtoRegistro = New System.Windows.Forms.Button
        Me.BtoSalir = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Txtmensaje = New System.Windows.Forms.TextBox
        Me.TxtNumAt = New System.Windows.Forms.TextBox
        Me.Txtcod = New System.Windows.Forms.TextBox
        Me.mensaje = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.datapendiente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'datapendiente
        '
        Me.datapendiente.AllowUserToAddRows = False
        Me.datapendiente.AllowUserToDeleteRows = False
        Me.datapendiente.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datapendiente.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.atributo, Me.cod_estado, Me.destino, Me.FECHA_INGRESO, Me.GLOSA, Me.MDOC_FECH_INGR_ORDER, Me.NOMBRE_COMPRADOR, Me.NRO_ATENCION, Me.NRO_COMERCIAL, Me.NRO_PROVISORIO, Me.pk, Me.PROCEDENCIA_MERCANCIA, Me.RUT_COMPRADOR, Me.TIPO_DOCUMENTO, Me.VIA_INGRESO, Me.CODIGO_ESTADO, Me.CUENTA_USUARIO, Me.vb})
        Me.datapendiente.Location = New System.Drawing.Point(23, 79)
        Me.datapendiente.Name = "datapendiente"
        Me.datapendiente.ReadOnly = True
        Me.datapendiente.Size = New System.Drawing.Size(808, 407)
        Me.datapendiente.TabIndex = 36
        '
        'atributo
        '
        Me.atributo.DataPropertyName = "atributo"
        Me.atributo.HeaderText = "Atributo"
        Me.atributo.Name = "atributo"
        Me.atributo.ReadOnly = True
        Me.atributo.Visible = False
        '
        'cod_estado
        '
        Me.cod_estado.DataPropertyName = "cod_estado"
        Me.cod_estado.HeaderText = "codestado"
        Me.cod_estado.Name = "cod_estado"
        Me.cod_estado.ReadOnly = True
        Me.cod_estado.Visible = False
        '
        'destino
        '
        Me.destino.DataPropertyName = "DESTINO_MERCANCIA"
        Me.destino.HeaderText = "Destino Mercancia"
        Me.destino.Name = "destino"
        Me.destino.ReadOnly = True
        '
        'FECHA_INGRESO
        '
        Me.FECHA_INGRESO.DataPropertyName = "FECHA_INGRESO"
        Me.FECHA_INGRESO.HeaderText = "FECHA_INGRESO"
        Me.FECHA_INGRESO.Name = "FECHA_INGRESO"
        Me.FECHA_INGRESO.ReadOnly = True
        Me.FECHA_INGRESO.Visible = False
        '
        'GLOSA
        '
        Me.GLOSA.DataPropertyName = "glosa"
        Me.GLOSA.HeaderText = "Glosa"
        Me.GLOSA.Name = "GLOSA"
        Me.GLOSA.ReadOnly = True
        Me.GLOSA.Width = 150
        '
        'MDOC_FECH_INGR_ORDER
        '
        Me.MDOC_FECH_INGR_ORDER.DataPropertyName = "MDOC_FECH_INGR_ORDER"
        Me.MDOC_FECH_INGR_ORDER.HeaderText = "MDOC_FECH_INGR_ORDER"
        Me.MDOC_FECH_INGR_ORDER.Name = "MDOC_FECH_INGR_ORDER"
        Me.MDOC_FECH_INGR_ORDER.ReadOnly = True
        Me.MDOC_FECH_INGR_ORDER.Visible = False
        '
        'NOMBRE_COMPRADOR
        '
        Me.NOMBRE_COMPRADOR.DataPropertyName = "NOMBRE_COMPRADOR"
        Me.NOMBRE_COMPRADOR.HeaderText = "Nombre Comprador"
        Me.NOMBRE_COMPRADOR.Name = "NOMBRE_COMPRADOR"
        Me.NOMBRE_COMPRADOR.ReadOnly = True
        Me.NOMBRE_COMPRADOR.Width = 200
        '
        'NRO_ATENCION
        '
        Me.NRO_ATENCION.DataPropertyName = "NRO_ATENCION"
        Me.NRO_ATENCION.HeaderText = "Nro. Atención"
        Me.NRO_ATENCION.Name = "NRO_ATENCION"
        Me.NRO_ATENCION.ReadOnly = True
        '
        'NRO_COMERCIAL
        '
        Me.NRO_COMERCIAL.DataPropertyName = "NRO_COMERCIAL"
        Me.NRO_COMERCIAL.HeaderText = "N°Documento"
        Me.NRO_COMERCIAL.Name = "NRO_COMERCIAL"
        Me.NRO_COMERCIAL.ReadOnly = True
        '
        'NRO_PROVISORIO
        '
        Me.NRO_PROVISORIO.DataPropertyName = "NRO_PROVISORIO"
        Me.NRO_PROVISORIO.HeaderText = "NRO_PROVISORIO"
        Me.NRO_PROVISORIO.Name = "NRO_PROVISORIO"
        Me.NRO_PROVISORIO.ReadOnly = True
        Me.NRO_PROVISORIO.Visible = False
        '
        'pk
        '
        Me.pk.DataPropertyName = "pk"
        Me.pk.HeaderText = "pk"
        Me.pk.Name = "pk"
        Me.pk.ReadOnly = True
        Me.pk.Visible = False
        '
        'PROCEDENCIA_MERCANCIA
        '
        Me.PROCEDENCIA_MERCANCIA.DataPropertyName = "PROCEDENCIA_MERCANCIA"
        Me.PROCEDENCIA_MERCANCIA.HeaderText = "PROCEDENCIA_MERCANCIA"
        Me.PROCEDENCIA_MERCANCIA.Name = "PROCEDENCIA_MERCANCIA"
        Me.PROCEDENCIA_MERCANCIA.ReadOnly = True
        Me.PROCEDENCIA_MERCANCIA.Visible = False
        '
        'RUT_COMPRADOR
        '
        Me.RUT_COMPRADOR.DataPropertyName = "RUT_COMPRADOR"
        Me.RUT_COMPRADOR.HeaderText = "Rut Comprador"
        Me.RUT_COMPRADOR.Name = "RUT_COMPRADOR"
        Me.RUT_COMPRADOR.ReadOnly = True
        '
        'TIPO_DOCUMENTO
        '
        Me.TIPO_DOCUMENTO.DataPropertyName = "TIPO_DOCUMENTO"
        Me.TIPO_DOCUMENTO.HeaderText = "TIPO_DOCUMENTO"
        Me.TIPO_DOCUMENTO.Name = "TIPO_DOCUMENTO"
        Me.TIPO_DOCUMENTO.ReadOnly = True
        Me.TIPO_DOCUMENTO.Visible = False
        '
        'VIA_INGRESO
        '
        Me.VIA_INGRESO.DataPropertyName = "VIA_INGRESO"
        Me.VIA_INGRESO.HeaderText = "VIA_INGRESO"
        Me.VIA_INGRESO.Name = "VIA_INGRESO"
        Me.VIA_INGRESO.ReadOnly = True
        Me.VIA_INGRESO.Visible = False
        '
        'CODIGO_ESTADO
        '
        Me.CODIGO_ESTADO.DataPropertyName = "CODIGO_ESTADO"
        Me.CODIGO_ESTADO.HeaderText = "CODIGO_ESTADO"
        Me.CODIGO_ESTADO.Name = "CODIGO_ESTADO"
        Me.CODIGO_ESTADO.ReadOnly = True
        Me.CODIGO_ESTADO.Visible = False
        '
        'CUENTA_USUARIO
        '
        Me.CUENTA_USUARIO.DataPropertyName = "CUENTA_USUARIO"
        Me.CUENTA_USUARIO.HeaderText = "CUENTA_USUARIO"
        Me.CUENTA_USUARIO.Name = "CUENTA_USUARIO"
        Me.CUENTA_USUARIO.ReadOnly = True
        Me.CUENTA_USUARIO.Visible = False
        '
        'vb
        '
        Me.vb.DataPropertyName = "TIENE_VB_PENDIENTES"
        Me.vb.HeaderText = "VB"
        Me.vb.Name = "vb"
        Me.vb.ReadOnly = True
        Me.vb.Visible = False
        '
        'BtoRegistro
        '
        Me.BtoRegistro.Image = My.Resources.Resources.checkOk
        Me.BtoRegistro.Location = New System.Drawing.Point(837, 172)
        Me.BtoRegistro.Name = "BtoRegistro"
        Me.BtoRegistro.Size = New System.Drawing.Size(147, 70)
        Me.BtoRegistro.TabIndex = 37
        Me.BtoRegistro.Text = "Registra Entrada"
        Me.BtoRegistro.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoRegistro.UseVisualStyleBackColor = True
        '
        'BtoSalir
        '
        Me.BtoSalir.Image = My.Resources.Resources.SALIDA
        Me.BtoSalir.Location = New System.Drawing.Point(837, 272)
        Me.BtoSalir.Name = "BtoSalir"
        Me.BtoSalir.Size = New System.Drawing.Size(147, 70)
        Me.BtoSalir.TabIndex = 38
        Me.BtoSalir.Text = "Salir"
        Me.BtoSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoSalir.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Mensaje"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(236, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "N° Atención"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Cod. Aduanero"
        '
        'Txtmensaje
        '
        Me.Txtmensaje.Enabled = False
        Me.Txtmensaje.ForeColor = System.Drawing.Color.Red
        Me.Txtmensaje.Location = New System.Drawing.Point(124, 42)
        Me.Txtmensaje.Name = "Txtmensaje"
        Me.Txtmensaje.Size = New System.Drawing.Size(707, 20)
        Me.Txtmensaje.TabIndex = 47
        '
        'TxtNumAt
        '
        Me.TxtNumAt.Enabled = False
        Me.TxtNumAt.Location = New System.Drawing.Point(316, 6)
        Me.TxtNumAt.Name = "TxtNumAt"
        Me.TxtNumAt.Size = New System.Drawing.Size(191, 20)
        Me.TxtNumAt.TabIndex = 46
        '
        'Txtcod
        '
        Me.Txtcod.Enabled = False
        Me.Txtcod.Location = New System.Drawing.Point(124, 6)
        Me.Txtcod.Name = "Txtcod"
        Me.Txtcod.Size = New System.Drawing.Size(100, 20)
        Me.Txtcod.TabIndex = 45
        '
        'mensaje
        '
        Me.mensaje.AutoSize = True
        Me.mensaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje.ForeColor = System.Drawing.Color.Red
        Me.mensaje.Location = New System.Drawing.Point(224, 513)
        Me.mensaje.Name = "mensaje"
        Me.mensaje.Size = New System.Drawing.Size(0, 29)
        Me.mensaje.TabIndex = 51
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.SATLITE
        Me.Button1.Location = New System.Drawing.Point(837, 79)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 70)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "Buscar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmConsultaBandejas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 574)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.mensaje)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txtmensaje)
        Me.Controls.Add(Me.TxtNumAt)
        Me.Controls.Add(Me.Txtcod)
        Me.Controls.Add(Me.BtoSalir)
        Me.Controls.Add(Me.BtoRegistro)
        Me.Controls.Add(Me.datapendiente)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmConsultaBandejas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta Bandeja Controlados"
        CType(Me.datapendiente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents datapendiente As System.Windows.Forms.DataGridView
    Friend WithEvents atributo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_estado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents destino As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FECHA_INGRESO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GLOSA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDOC_FECH_INGR_ORDER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMBRE_COMPRADOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NRO_ATENCION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NRO_COMERCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NRO_PROVISORIO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROCEDENCIA_MERCANCIA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RUT_COMPRADOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIPO_DOCUMENTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIA_INGRESO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODIGO_ESTADO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUENTA_USUARIO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtoRegistro As System.Windows.Forms.Button
    Friend WithEvents BtoSalir As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txtmensaje As System.Windows.Forms.TextBox
    Friend WithEvents TxtNumAt As System.Windows.Forms.TextBox
    Friend WithEvents Txtcod As System.Windows.Forms.TextBox
    Friend WithEvents mensaje As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
End Namespace
