Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test a new database file and closes every form the test left open.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly Forms As Global.RentabilidadPRL.My.MyProject.MyForms = Global.RentabilidadPRL.My.MyProject.Forms

    Protected Sub New()
        TableAdapterBase.ConnectionString = "Data Source=" & IO.Path.GetTempFileName()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    ''' <summary>Adds a company with a main row for each position, as the program's dialogs do; returns its Id.</summary>
    Protected Shared Function NuevaEmpresa(nombre As String, ParamArray puestos() As String) As Integer
        Dim empresas As New EmpresasTableAdapter()
        empresas.InsertarNuevaEmpresa(nombre, "", "", "", "")
        Dim id As Integer = empresas.AveriguarSiExiste(nombre)
        For i = 0 To puestos.Length - 1
            Call New puestosTableAdapter().InsertNuevoPuesto(id, puestos(i))
            Call New principalTableAdapter().InsertRegistroEnPrincipal(id, nombre, i + 1, puestos(i))
        Next
        Return id
    End Function

    ''' <summary>Opens the company in Form1 from Inicio, as a user does, and waits for the recalculation.</summary>
    Friend Function Abrir(idEmpresa As Integer) As Form1
        Forms.Inicio.Show()
        Forms.Inicio.NombreComboBox.SelectedValue = idEmpresa
        Forms.Inicio.Button1.PerformClick()
        Settle()
        Return Forms.Form1
    End Function

    ''' <summary>Selects the row of the grid and clicks the content of one of its cells, as a user does.</summary>
    Protected Shared Sub Pulsar(grid As DataGridView, fila As Integer, columna As Integer)
        grid.CurrentCell = grid.Rows(fila).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        grid.GetType().GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(columna, fila)})
    End Sub

    ''' <summary>Adds a value of indicator 1 to the history of a main row of the first company, whose position has the row's Id.</summary>
    Protected Shared Sub Valor(idPrincipal As Integer, valor As Double, fecha As Date)
        Call New HistoricoTableAdapter().InsertarValor(idPrincipal, valor, fecha, 1, 0, idPrincipal, 0, 1, 0)
    End Sub

    ''' <summary>Runs the action, answering each message box it shows with the given button; returns their texts.</summary>
    Protected Shared Function Answering(result As DialogResult, action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    shown.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.DialogResult = result
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return shown
    End Function

    Protected Shared Function Messages(action As Action) As List(Of String)
        Return Answering(DialogResult.OK, action)
    End Function

    ''' <summary>Lets the forms handle what the action queued, such as Form1's timer.</summary>
    Protected Shared Sub Settle()
        Dim until = Date.Now.AddMilliseconds(300)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Class
