' Turns comma-separated "label: value" text into descriptor rows, and fills the CboDestino combo
' whose selected value the print button passes to SpSaldos. Button1 splits the text box into parts
' and recognizes fixed labels. It maps each label to a descriptor number through
' funciones.BuscarValorDescriptor and sends the code, value and number to moddescriptor once per
' part. The product code is carried across parts. Loading the form runs modulos to fill the combo,
' so it must happen before printing.
Namespace Renvalio
Public Class cargadescripcion

    Dim codigo As String
    Dim nombre As String
    Dim marca As String
    Dim modelo As String
    Dim tipo As String
    Dim info As String
    Dim tItem As String

    Dim descripcion As String
    Dim etiquetan As String
    Dim valor As String

    Dim valorDescriptor As String
    Dim texto As String
    Dim codigoDescriptor As Integer

    Dim i As Integer = 0

    Dim aux() As String = {}
    Dim auxa() As String = {}


    ''' <summary>
    ''' Fields are reset first so a previous click leaves no code, label or value behind;
    ''' descripcion collects each recognized pair as "Label: value;" in input order.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        codigo = ""
        nombre = ""
        marca = ""
        modelo = ""
        tipo = ""
        info = ""
        tItem = ""
        descripcion = ""
        etiquetan = ""
        valor = ""
        ' Example: "Cod.Prod: A1, Nombre: Tornillo" gives the parts "Cod.Prod: A1" and " Nombre:
        ' Tornillo". The first stores A1 with code A1 under the number looked up for COD.PROD, and
        ' the second stores Tornillo under NOMBRE with the same code. A comma inside a value
        ' starts a new part.
        aux = txttexto.Text.ToString.Split(",")
        For i As Integer = 0 To aux.Length - 1

            ' The label tests are separate Ifs matching only the two spellings shown, so "nombre"
            ' is missed. A part holding two labels, even inside its value, appends once per label,
            ' and etiquetan always comes from the text before the colon, not from the label that
            ' matched.
            If aux(i).IndexOf("Cod.Prod") <> -1 Or aux(i).IndexOf("COD.PROD") <> -1 Then
                ' Text after a second colon is dropped; a part with no colon makes auxa(1) throw
                ' IndexOutOfRangeException. The value is the product's code (descriptor 23 holds it
                ' too), which this part and the ones after it are stored under; a part before it
                ' goes with a null code, which moddescriptor skips.
                auxa = aux(i).Split(":")
                etiquetan = Trim(auxa(0))
                valor = Trim(auxa(1))
                codigo = valor
                descripcion = descripcion + "Cod.Prod: " + valor + ";"
            End If
            If aux(i).IndexOf("Nombre") <> -1 Or aux(i).IndexOf("NOMBRE") <> -1 Then
                auxa = aux(i).Split(":")
                etiquetan = Trim(auxa(0))
                valor = Trim(auxa(1))
                descripcion = descripcion + "Nombre: " + valor + ";"
            End If
            If aux(i).IndexOf("Marca") <> -1 Or aux(i).IndexOf("MARCA") <> -1 Then
                auxa = aux(i).Split(":")
                etiquetan = Trim(auxa(0))
                valor = Trim(auxa(1))
                descripcion = descripcion + "Marca: " + valor + ";"
            End If
            If aux(i).IndexOf("Modelo") <> -1 Or aux(i).IndexOf("MODELO") <> -1 Then
                auxa = aux(i).Split(":")
                etiquetan = Trim(auxa(0))
                valor = Trim(auxa(1))
                descripcion = descripcion + "Modelo: " + valor + ";"
            End If
            If aux(i).IndexOf("T.Prod") <> -1 Or aux(i).IndexOf("T.PROD") <> -1 Then
                auxa = aux(i).Split(":")
                etiquetan = Trim(auxa(0))
                valor = Trim(auxa(1))
                descripcion = descripcion + "T.Prod: " + valor + ";"

            End If
            If aux(i).IndexOf("Inf.Adic.") <> -1 Or aux(i).IndexOf("INF.ADIC.") <> -1 Then
                auxa = aux(i).Split(":")
                etiquetan = Trim(auxa(0))
                valor = Trim(auxa(1))
                descripcion = descripcion + "Inf.Adic.: " + valor + ";"
            End If
            If aux(i).IndexOf("T.Item") <> -1 Or aux(i).IndexOf("T.ITEM") <> -1 Then
                auxa = aux(i).Split(":")
                etiquetan = Trim(auxa(0))
                valor = Trim(auxa(1))
                descripcion = descripcion + "T.Item: " + valor + ";"
            End If
            If aux(i).IndexOf("Tipo") <> -1 Or aux(i).IndexOf("TIPO") <> -1 Then
                auxa = aux(i).Split(":")
                etiquetan = Trim(auxa(0))
                valor = Trim(auxa(1))
                descripcion = descripcion + "Tipo: " + valor + ";"
            End If

            ' Uppercasing gives one lookup key for both spellings: "Cod.Prod" and "COD.PROD" both
            ' look up "COD.PROD".
            codigoDescriptor = funciones.BuscarValorDescriptor(etiquetan.ToUpper())
            valorDescriptor = valor

            Dim Cn As SqlClient.SqlConnection
            Dim Sql As SqlClient.SqlCommand
            Cn = Module1.getConnection()

            Sql = New SqlClient.SqlCommand("moddescriptor", Cn)
            Sql.CommandType = CommandType.StoredProcedure
            ' The sizes cap what is sent: 16 characters for the code and 100 for the value, with
            ' longer text cut by the parameter.
            Sql.Parameters.Add("@mcod", SqlDbType.Char, 16)
            Sql.Parameters.Add("@mdes", SqlDbType.Char, 100)
            Sql.Parameters.Add("@mdescrip", SqlDbType.Int)
            Sql.Parameters.Add("@npart", SqlDbType.Char, 16)
            Sql.Parameters("@mcod").Value = If(codigo <> "", codigo, DBNull.Value)
            Sql.Parameters("@mdes").Value = valorDescriptor
            Sql.Parameters("@mdescrip").Value = codigoDescriptor
            Sql.Parameters("@npart").Value = ""
            ' The scalar result is discarded; the call runs once per comma part, matched or not.
            Sql.ExecuteScalar()
            Sql.Dispose()

            ' Cleared so a part that matches no label goes under no descriptor (0) and does not
            ' blank the value just stored for the previous label.
            valor = ""
            etiquetan = ""

        Next i

    End Sub

    Private Sub cargadescripcion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rbozeta.Checked = True
        Dim Cn As SqlClient.SqlConnection
        Dim Sql As SqlClient.SqlCommand

        Cn = Module1.getConnection()

        Dim qrusuario As New DataTable
        'Cargar Combos
        Sql = New SqlClient.SqlCommand("modulos", Cn)
        'Cargar el origen
        Sql.Parameters.Add("@xbusq", SqlDbType.Int)
        ' @xbusq is fixed at 1; the returned rows must carry descrip and bodega columns for the
        ' binding below.
        Sql.Parameters("@xbusq").Value = 1
        Sql.Connection = Cn
        Sql.CommandType = CommandType.StoredProcedure
        qrusuario.TableName = "recintos"
        qrusuario.Load(Sql.ExecuteReader)

        ' With bodega as ValueMember, SelectedValue is the bodega of the chosen row, which
        ' BtoImprimir_Click sends as @bodega.
        With CboDestino
            .DataSource = qrusuario
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
        End With


    End Sub

    Private Sub BtoImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprimir.Click
        Dim Cn As SqlClient.SqlConnection
        Dim Sql As SqlClient.SqlCommand
        Cn = Module1.getConnection()
        Sql = New SqlClient.SqlCommand("SpSaldos", Cn)
        Sql.Parameters.Add("@bodega", SqlDbType.Int)
        Sql.Parameters("@bodega").Value = CboDestino.SelectedValue

        Sql.CommandType = CommandType.StoredProcedure
        Dim da As New SqlClient.SqlDataAdapter(Sql)

        Dim packing As New DataSet
        ' Fill opens a closed connection itself and closes it again, and names the result table
        ' SpSaldos.
        da.Fill(packing, "SpSaldos")

        ' DataSet table lookup ignores case when only one name matches, so "Spsaldos" finds the
        ' table filled as "SpSaldos".
        For Each r As Object In packing.Tables("Spsaldos").Rows

        Next

    End Sub
End Class
End Namespace
