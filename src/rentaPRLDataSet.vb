Imports System.Configuration
Imports Mono.Data.Sqlite

''' <summary>
''' The program's data: one table per database table, with the columns that the forms bind to,
''' and the relations from each company to its positions, main rows and expenses.
''' </summary>
Public Class rentaPRLDataSet
    Inherits DataSet

    ''' <summary>
    ''' Column names must be the database's own, as Fill matches the columns of SELECT * to them by
    ''' name. IdEmpresa is the key and the parent column of the three relations built in New.
    ''' </summary>
    Public ReadOnly Property Empresas As DataTable = AddTable("Empresas", "IdEmpresa", "Nombre", "CIF", "Acticidad", "Centro de Trabajo", "Población")
    Public ReadOnly Property puestos As DataTable = AddTable("puestos", "Id", "IdEmpresa", "Puesto")
    ''' <summary>
    ''' Besides each Id, a row keeps a text copy of the company, position, risk, level, measure and
    ''' indicator, so the grid needs no joins. The Actualizar methods of principalTableAdapter write
    ''' each text together with its Id. Types come from AddTable: "IdRiesgo" becomes Int32,
    ''' "Coste:Decimal" becomes Decimal, and "Riesgo" becomes String.
    ''' </summary>
    Public ReadOnly Property principal As DataTable = AddTable("principal", "Id", "IdEmpresa", "Empresa", "IdPuesto", "Puesto", "IdRiesgo", "Riesgo",
        "IdNivelRiesgo", "NivelRiesgo", "IdMedida", "Medida", "Coste:Decimal", "IdIndicador", "Indicador", "CosteUnitario:Double", "Formula",
        "Frecuencia", "Responsable", "Fecha:DateTime", "Total:Double", "CosteIndicadorTotal:Double")
    ' Lower case as FormInforme sorts by them: Mono's BindingSource.Sort matches names by case.
    Public ReadOnly Property Historico As DataTable = AddTable("Historico", "Id", "IdPrincipal", "valor:Double", "fecha:DateTime", "IdEmpresa",
        "IdMedida", "IdPuesto", "IdRiesgo", "IdIndicador", "IdNivelRiesgo")
    ''' <summary>
    ''' These names hold spaces and slashes, so every SQL statement of GastosTableAdapter puts them
    ''' in brackets.
    ''' </summary>
    Public ReadOnly Property Gastos As DataTable = AddTable("Gastos", "Id", "IdEmpresa", "Grupo de coste", "Concepto", "Personas implicadas:Int32",
        "Horas/Persona:Decimal", "Coste/Hora:Decimal", "Coste Total:Decimal")
    Public ReadOnly Property GastosDisponibles As DataTable = AddTable("GastosDisponibles", "Id", "Gasto")
    Public ReadOnly Property GrupoDeCoste As DataTable = AddTable("GrupoDeCoste", "Id", "Grupo")
    ''' <summary>
    ''' CosteUnitario is read here and copied into a main row by
    ''' principalTableAdapter.ActualizarIndicador.
    ''' </summary>
    Public ReadOnly Property Indicadores As DataTable = AddTable("Indicadores", "Id", "Indicador", "CosteUnitario:Double")
    Public ReadOnly Property MedidasPRL As DataTable = AddTable("MedidasPRL", "Id", "MedidaPRL")
    ''' <summary>
    ''' This is the one list table without a ListTableAdapter, so its adapter can only Fill and
    ''' Update it.
    ''' </summary>
    Public ReadOnly Property NivelDeRiesgo As DataTable = AddTable("NivelDeRiesgo", "Id", "Nivel de Riesgo")
    Public ReadOnly Property Formulas As DataTable = AddTable("Formulas", "Id", "Formula")
    Public ReadOnly Property Frecuencia As DataTable = AddTable("Frecuencia", "Id", "Frecuencia")
    Public ReadOnly Property Riesgos As DataTable = AddTable("Riesgos", "Id", "Riesgo")
    Public ReadOnly Property Responsable As DataTable = AddTable("Responsable", "Id", "Responsable")

    ''' <summary>
    ''' The property initializers run before this body, so every table and column exists by the time
    ''' the relations name them.
    ''' </summary>
    Public Sub New()
        ' No constraints, so a child table can be filled before its companies are.
        Relations.Add("Empresas_principal", Empresas.Columns("IdEmpresa"), principal.Columns("IdEmpresa"), False)
        Relations.Add("Empresas_Gastos", Empresas.Columns("IdEmpresa"), Gastos.Columns("IdEmpresa"), False)
        Relations.Add("Empresas_puestos", Empresas.Columns("IdEmpresa"), puestos.Columns("IdEmpresa"), False)
    End Sub

    ''' <summary>
    ''' Each column is "Name" or "Name:Type": a name starting with Id is an Integer, any other name
    ''' without a type is a String. The first column is the key.
    ''' </summary>
    Private Function AddTable(name As String, ParamArray columns() As String) As DataTable
        ' Tables.Add throws DuplicateNameException on a name that is already used, so each table
        ' name may appear only once.
        Dim table = Tables.Add(name)
        For Each column In columns
            ' The text is split at the colon, and parts(0) is the name. "Horas/Persona:Decimal"
            ' gives "Horas/Persona" and "Decimal".
            Dim parts = column.Split(":"c)
            ' Tracing the rule: "valor:Double" gives "System.Double"; "IdPuesto" and "Id" give
            ' "System.Int32"; "Puesto" gives "System.String". StartsWith is case-sensitive, so a
            ' name such as "idX" would be a String. A type that Type.GetType can't resolve gives
            ' Nothing.
            Dim type = If(parts.Length > 1, "System." & parts(1), If(column.StartsWith("Id"), "System.Int32", "System.String"))
            table.Columns.Add(parts(0), System.Type.GetType(type))
        Next
        ' With a key, a Fill with ClearBeforeFill set to False refreshes the rows that have the
        ' same key instead of adding copies, and Rows.Find works on the first column.
        table.PrimaryKey = {table.Columns(0)}
        Return table
    End Function
End Class

Namespace rentaPRLDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes one table of the SQLite database named by the connection string of
    ''' App.config. A new, empty database file gets its tables from schema.sql.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        ''' <summary>
        ''' Read once, when the class is first used, and shared by every adapter. If App.config has
        ''' no entry with this name, ConnectionStrings gives Nothing and reading ConnectionString
        ''' fails right here.
        ''' </summary>
        Public Shared ConnectionString As String = ConfigurationManager.ConnectionStrings("RentabilidadPRL.My.MySettings.rentaPRLConnectionString").ConnectionString
        ''' <summary>
        ''' While True, Fill empties the table first, so rows deleted in the database also disappear
        ''' from it. When False, the rows read are added to the table or refresh those with the same
        ''' key.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True
        ''' <summary>
        ''' Besides naming the table for SELECT and the list SQL, it is how
        ''' TableAdapterManager.UpdateAll finds the DataTable to save. The adapter name and the data
        ''' set's table name must therefore match.
        ''' </summary>
        Friend ReadOnly TableName As String

        Protected Sub New(tableName As String)
            Me.TableName = tableName
        End Sub

        ''' <summary>
        ''' A new connection is opened on each call and belongs to the caller, who must dispose of
        ''' it. The schema check runs with every Execute, Fill and Update.
        ''' </summary>
        Private Shared Function Connect() As SqliteConnection
            Dim connection As New SqliteConnection(ConnectionString)
            connection.Open()
            ' A count of 0 in sqlite_master means the file holds no tables, indexes or views yet,
            ' as with a new database file.
            Using check As New SqliteCommand("SELECT count(*) FROM sqlite_master", connection)
                If CLng(check.ExecuteScalar()) = 0 Then
                    ' The whole schema.sql resource is given as one command text. If no manifest
                    ' resource has that name, GetManifestResourceStream gives Nothing and the
                    ' StreamReader constructor throws.
                    Using script As New IO.StreamReader(GetType(TableAdapterBase).Assembly.GetManifestResourceStream("schema.sql")),
                          create As New SqliteCommand(script.ReadToEnd(), connection)
                        create.ExecuteNonQuery()
                    End Using
                End If
            End Using
            Return connection
        End Function

        ''' <summary>Runs the SQL with the values as @p0, @p1...; returns the first column of the first row, if any.</summary>
        Protected Shared Function Execute(sql As String, ParamArray values() As Object) As Object
            ' Each call opens and closes its own connection; End Using disposes of both objects
            ' even when the command throws.
            Using connection = Connect(), command As New SqliteCommand(sql, connection)
                ' Values bind by position: ActualizarCoste(12.5, 7) gives @p0 = 12.5 and @p1 = 7.
                ' The SQL must therefore name its parameters in the same order as the arguments.
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                ' ExecuteScalar gives Nothing when the query returns no row, and DBNull when the
                ' first column is NULL. Callers that return this Object must expect both.
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Function Fill(table As DataTable) As Integer
            ' With ClearBeforeFill True, clearing the table first also drops any unsaved changes
            ' in it.
            If ClearBeforeFill Then table.Clear()
            ' The brackets quote the table name for SQLite. Fill opens its own connection through
            ' Connect, so the schema check runs here too.
            Using connection = Connect(), adapter As New SqliteDataAdapter("SELECT * FROM [" & TableName & "]", connection)
                ' Returns the number of rows added or refreshed in the table.
                Return adapter.Fill(table)
            End Using
        End Function

        ''' <summary>
        ''' SqliteCommandBuilder derives INSERT, UPDATE and DELETE from this SELECT. Only rows whose
        ''' RowState is Added, Modified or Deleted are sent, and the database table needs a key
        ''' column for updates and deletes to be built.
        ''' </summary>
        Public Function Update(table As DataTable) As Integer
            Using connection = Connect(), adapter As New SqliteDataAdapter("SELECT * FROM [" & TableName & "]", connection),
                  builder As New SqliteCommandBuilder(adapter)
                ' Returns the number of rows changed in the database.
                Return adapter.Update(table)
            End Using
        End Function
    End Class

    ''' <summary>A list of texts that the dialogs offer, add to and delete from.</summary>
    Public MustInherit Class ListTableAdapter
        Inherits TableAdapterBase
        ''' <summary>
        ''' This is the text column that the Count, Insert and Delete SQL act on; its value comes
        ''' from the subclass constructor.
        ''' </summary>
        Private ReadOnly column As String

        Protected Sub New(tableName As String, column As String)
            MyBase.New(tableName)
            Me.column = column
        End Sub

        ''' <summary>How many entries have this text; 0 means it is new.</summary>
        Protected Function Count(text As String) As Integer
            ' Only the text goes in as a parameter; the table and column names are written into
            ' the SQL from the constructor. count(*) comes back as Int64, and CInt turns it into
            ' the Integer that the dialogs compare with 0.
            Return CInt(Execute("SELECT count(*) FROM " & TableName & " WHERE " & column & " = @p0", text))
        End Function

        Protected Sub Insert(text As String)
            ' Only the text column is given, so every other column takes the database's default.
            ' IndicadoresTableAdapter writes its own INSERT for that reason.
            Execute("INSERT INTO " & TableName & " (" & column & ") VALUES (@p0)", text)
        End Sub

        Protected Sub Delete(id As Integer)
            ' Every list table is taken to key on a column named Id. An Id that is not there
            ' deletes nothing and raises no error.
            Execute("DELETE FROM " & TableName & " WHERE Id = @p0", id)
        End Sub
    End Class

    Public Class EmpresasTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Empresas")
        End Sub

        ''' <summary>The Id of the company with this name, or Nothing when there is none.</summary>
        Public Function AveriguarSiExiste(nombre As String) As Object
            ' Returns the first matching IdEmpresa; a name that does not exist gives Nothing,
            ' through Execute's ExecuteScalar.
            Return Execute("SELECT IdEmpresa FROM Empresas WHERE Nombre = @p0", nombre)
        End Function

        Public Sub InsertarNuevaEmpresa(nombre As String, cif As String, actividad As String, centro As String, poblacion As String)
            ' IdEmpresa is left out, so the database gives the new company its key. The columns
            ' are listed in the same order as the arguments.
            Execute("INSERT INTO Empresas (Nombre, CIF, Acticidad, [Centro de Trabajo], Población) VALUES (@p0, @p1, @p2, @p3, @p4)",
                    nombre, cif, actividad, centro, poblacion)
        End Sub
    End Class

    Public Class puestosTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("puestos")
        End Sub

        Public Sub InsertNuevoPuesto(idEmpresa As Integer, puesto As String)
            ' The position is stored under its company's IdEmpresa, the column that the
            ' Empresas_puestos relation links on.
            Execute("INSERT INTO puestos (IdEmpresa, Puesto) VALUES (@p0, @p1)", idEmpresa, puesto)
        End Sub
    End Class

    Public Class principalTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("principal")
        End Sub

        Public Sub InsertRegistroEnPrincipal(idEmpresa As Integer, empresa As String, idPuesto As Integer, puesto As String)
            ' A new main row gets only its company and position. Risk, level, measure, cost,
            ' indicator, formula, frequency, responsible and date stay empty until each dialog
            ' sets them through the Actualizar methods below.
            Execute("INSERT INTO principal (IdEmpresa, Empresa, IdPuesto, Puesto) VALUES (@p0, @p1, @p2, @p3)", idEmpresa, empresa, idPuesto, puesto)
        End Sub

        Public Sub ActualizarRiesgo(riesgo As String, idRiesgo As Integer, id As Integer)
            ' FormRiesgos passes the combo box's text and SelectedValue, so the copied text and
            ' the Id change together.
            Execute("UPDATE principal SET Riesgo = @p0, IdRiesgo = @p1 WHERE Id = @p2", riesgo, idRiesgo, id)
        End Sub

        Public Sub ActualizarNivelRiesgo(idNivelRiesgo As Integer, nivelRiesgo As String, id As Integer)
            Execute("UPDATE principal SET IdNivelRiesgo = @p0, NivelRiesgo = @p1 WHERE Id = @p2", idNivelRiesgo, nivelRiesgo, id)
        End Sub

        Public Sub ActualizarMedida(medida As String, idMedida As Integer, id As Integer)
            Execute("UPDATE principal SET Medida = @p0, IdMedida = @p1 WHERE Id = @p2", medida, idMedida, id)
        End Sub

        Public Sub ActualizarCoste(coste As Decimal, id As Integer)
            ' Coste is a Decimal column in the data set, matching this parameter.
            Execute("UPDATE principal SET Coste = @p0 WHERE Id = @p1", coste, id)
        End Sub

        Public Sub ActualizarIndicador(indicador As String, idIndicador As Integer, costeUnitario As Double, id As Integer)
            ' The indicator's unit cost is copied into the row, so a later change in Indicadores
            ' does not change rows that were already set.
            Execute("UPDATE principal SET Indicador = @p0, IdIndicador = @p1, CosteUnitario = @p2 WHERE Id = @p3", indicador, idIndicador, costeUnitario, id)
        End Sub

        Public Sub ActualizarFormula(formula As String, id As Integer)
            Execute("UPDATE principal SET Formula = @p0 WHERE Id = @p1", formula, id)
        End Sub

        Public Sub ActualizarFrecuencia(frecuencia As String, id As Integer)
            Execute("UPDATE principal SET Frecuencia = @p0 WHERE Id = @p1", frecuencia, id)
        End Sub

        Public Sub ActualizarResponsable(responsable As String, id As Integer)
            Execute("UPDATE principal SET Responsable = @p0 WHERE Id = @p1", responsable, id)
        End Sub

        Public Sub ActualizarFecha(fecha As Date, id As Integer)
            ' FormFecha passes DateTimePicker1.Value.Date, so the time of day is midnight.
            Execute("UPDATE principal SET Fecha = @p0 WHERE Id = @p1", fecha, id)
        End Sub

        Public Sub BorrarDePrincipal(id As Integer)
            ' Historico values of this row are left in place; BorrarSegunIdPrincipal removes them.
            Execute("DELETE FROM principal WHERE Id = @p0", id)
        End Sub
    End Class

    Public Class HistoricoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Historico")
        End Sub

        Public Sub InsertarValor(idPrincipal As Integer, valor As Double, fecha As Date, idEmpresa As Integer, idMedida As Integer,
                                 idPuesto As Integer, idRiesgo As Integer, idIndicador As Integer, idNivelRiesgo As Integer)
            ' SQLite does not distinguish upper and lower case in column names, so Valor and Fecha
            ' here reach the columns that the data set names valor and fecha.
            Execute("INSERT INTO Historico (IdPrincipal, Valor, Fecha, IdEmpresa, IdMedida, IdPuesto, IdRiesgo, IdIndicador, IdNivelRiesgo) " &
                    "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                    idPrincipal, valor, fecha, idEmpresa, idMedida, idPuesto, idRiesgo, idIndicador, idNivelRiesgo)
        End Sub

        ''' <summary>True when the main row already has a value on that date.</summary>
        Public Function AveriguarSiExisteDatoHoy(fecha As Date, idPrincipal As Integer) As Boolean
            ' The = comparison matches the stored value exactly, so a value saved with a time of
            ' day matches only that same instant.
            Return CLng(Execute("SELECT count(*) FROM Historico WHERE Fecha = @p0 AND IdPrincipal = @p1", fecha, idPrincipal)) > 0
        End Function

        ''' <summary>How many values the main row has for that indicator on that date.</summary>
        Public Function AveriguarSiExisteDatoPorFecha(fecha As Date, idIndicador As Integer, idPrincipal As Integer) As Integer
            ' Same exact date comparison as AveriguarSiExisteDatoHoy, narrowed to one indicator;
            ' it returns the count itself, not a Boolean.
            Return CInt(Execute("SELECT count(*) FROM Historico WHERE Fecha = @p0 AND IdIndicador = @p1 AND IdPrincipal = @p2", fecha, idIndicador, idPrincipal))
        End Function

        Public Sub CorregirDato(valor As Double, id As Integer)
            ' Matches the Id of the Historico row itself, not IdPrincipal, so only that one value
            ' changes.
            Execute("UPDATE Historico SET Valor = @p0 WHERE Id = @p1", valor, id)
        End Sub

        Public Sub BorrarSegunIdPrincipal(idPrincipal As Integer)
            ' Removes every value, on every date, of that main row.
            Execute("DELETE FROM Historico WHERE IdPrincipal = @p0", idPrincipal)
        End Sub
    End Class

    Public Class GastosTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Gastos")
        End Sub

        Public Sub NuevoGasto(idEmpresa As Integer, concepto As String, personas As Integer, horasPersona As Decimal, costeHora As Decimal,
                              costeTotal As Decimal, grupo As String)
            ' The bracketed names match the Gastos columns of the data set. grupo comes last in
            ' the argument list, after costeTotal.
            Execute("INSERT INTO Gastos (IdEmpresa, Concepto, [Personas implicadas], [Horas/Persona], [Coste/Hora], [Coste Total], [Grupo de coste]) " &
                    "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", idEmpresa, concepto, personas, horasPersona, costeHora, costeTotal, grupo)
        End Sub

        Public Sub ActualizarGrupo(grupo As String, id As Integer)
            Execute("UPDATE Gastos SET [Grupo de coste] = @p0 WHERE Id = @p1", grupo, id)
        End Sub

        Public Sub ActualizarConcepto(concepto As String, id As Integer)
            Execute("UPDATE Gastos SET Concepto = @p0 WHERE Id = @p1", concepto, id)
        End Sub

        Public Sub ActualizarPersonasImplicadas(personas As Integer, id As Integer)
            Execute("UPDATE Gastos SET [Personas implicadas] = @p0 WHERE Id = @p1", personas, id)
        End Sub

        Public Sub ActualizarHorasPersona(horasPersona As Decimal, id As Integer)
            Execute("UPDATE Gastos SET [Horas/Persona] = @p0 WHERE Id = @p1", horasPersona, id)
        End Sub

        Public Sub ActualizarCosteHora(costeHora As Decimal, id As Integer)
            Execute("UPDATE Gastos SET [Coste/Hora] = @p0 WHERE Id = @p1", costeHora, id)
        End Sub

        Public Sub ActualizarCosteTotal(costeTotal As Decimal, id As Integer)
            Execute("UPDATE Gastos SET [Coste Total] = @p0 WHERE Id = @p1", costeTotal, id)
        End Sub

        Public Sub BorrarPorId(id As Integer)
            Execute("DELETE FROM Gastos WHERE Id = @p0", id)
        End Sub

        ''' <summary>The total cost of the expenses of a cost group, across all companies.</summary>
        Public Function SumaDeCosteTotalPorGrupo(grupo As String) As Object
            ' sum() over no matching rows is NULL, so a group without expenses gives DBNull, not
            ' 0.
            Return Execute("SELECT sum([Coste Total]) FROM Gastos WHERE [Grupo de coste] = @p0", grupo)
        End Function
    End Class

    Public Class FormulasTableAdapter
        Inherits ListTableAdapter
        Public Sub New()
            MyBase.New("Formulas", "Formula")
        End Sub
        Public Function AveriguarSiExisteFormula(formula As String) As Integer
            Return Count(formula)
        End Function
        Public Sub NuevaFormula(formula As String)
            Insert(formula)
        End Sub
        Public Sub BorrarFormula(id As Integer)
            Delete(id)
        End Sub
    End Class

    Public Class FrecuenciaTableAdapter
        Inherits ListTableAdapter
        Public Sub New()
            MyBase.New("Frecuencia", "Frecuencia")
        End Sub
        Public Function AveriguarSiExisteFrecuencia(frecuencia As String) As Integer
            Return Count(frecuencia)
        End Function
        Public Sub InsertarFrecuencia(frecuencia As String)
            Insert(frecuencia)
        End Sub
        Public Sub BorrarFrecuencia(id As Integer)
            Delete(id)
        End Sub
    End Class

    Public Class GastosDisponiblesTableAdapter
        Inherits ListTableAdapter
        Public Sub New()
            MyBase.New("GastosDisponibles", "Gasto")
        End Sub
        Public Function AveriguarSiExisteGasto(gasto As String) As Integer
            Return Count(gasto)
        End Function
        Public Sub InsertarGasto(gasto As String)
            Insert(gasto)
        End Sub
        Public Sub BorrarGasto(id As Integer)
            Delete(id)
        End Sub
    End Class

    Public Class GrupoDeCosteTableAdapter
        Inherits ListTableAdapter
        Public Sub New()
            MyBase.New("GrupoDeCoste", "Grupo")
        End Sub
        Public Function AveriguarSiExisteGrupo(grupo As String) As Integer
            Return Count(grupo)
        End Function
        Public Sub InsertarGrupo(grupo As String)
            Insert(grupo)
        End Sub
        Public Sub BorrarGrupo(id As Integer)
            Delete(id)
        End Sub
    End Class

    Public Class IndicadoresTableAdapter
        Inherits ListTableAdapter
        Public Sub New()
            MyBase.New("Indicadores", "Indicador")
        End Sub
        Public Function AveriguarSiExisteIndicador(indicador As String) As Integer
            Return Count(indicador)
        End Function
        Public Sub InsertIndicador(indicador As String, costeUnitario As Double)
            ' Indicadores needs CosteUnitario as well as the text, so it writes its own INSERT
            ' instead of the base Insert, which sets only the text column.
            Execute("INSERT INTO Indicadores (Indicador, CosteUnitario) VALUES (@p0, @p1)", indicador, costeUnitario)
        End Sub
        Public Sub BorrarIndicador(id As Integer)
            Delete(id)
        End Sub
    End Class

    Public Class MedidasPRLTableAdapter
        Inherits ListTableAdapter
        Public Sub New()
            MyBase.New("MedidasPRL", "MedidaPRL")
        End Sub
        Public Function AveriguarSiExisteMedida(medida As String) As Integer
            Return Count(medida)
        End Function
        Public Sub InsertMedida(medida As String)
            Insert(medida)
        End Sub
        Public Sub BorrarMedida(id As Integer)
            Delete(id)
        End Sub
    End Class

    Public Class RiesgosTableAdapter
        Inherits ListTableAdapter
        Public Sub New()
            MyBase.New("Riesgos", "Riesgo")
        End Sub
        Public Function AveriguarSiExisteRiesgo(riesgo As String) As Integer
            Return Count(riesgo)
        End Function
        Public Sub InsertRiesgo(riesgo As String)
            Insert(riesgo)
        End Sub
        Public Sub BorrarRiesgo(id As Integer)
            Delete(id)
        End Sub
    End Class

    Public Class ResponsableTableAdapter
        Inherits ListTableAdapter
        Public Sub New()
            MyBase.New("Responsable", "Responsable")
        End Sub
        Public Function AveriguarSiExisteResponsable(responsable As String) As Integer
            Return Count(responsable)
        End Function
        Public Sub InsertarResponsable(responsable As String)
            Insert(responsable)
        End Sub
        Public Sub BorrarResponsable(id As Integer)
            Delete(id)
        End Sub
    End Class

    Public Class NivelDeRiesgoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' With no list methods, this adapter only reads and saves the whole table through Fill
            ' and Update.
            MyBase.New("NivelDeRiesgo")
        End Sub
    End Class

    ''' <summary>Saves the changed rows of a data set through each adapter that is set, companies first.</summary>
    Public Class TableAdapterManager
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As IDbConnection
        ''' <summary>
        ''' Any adapter left as Nothing is skipped by UpdateAll, so its table is not saved.
        ''' </summary>
        Public Property EmpresasTableAdapter As EmpresasTableAdapter
        Public Property puestosTableAdapter As puestosTableAdapter
        Public Property principalTableAdapter As principalTableAdapter
        Public Property HistoricoTableAdapter As HistoricoTableAdapter
        Public Property GastosTableAdapter As GastosTableAdapter
        Public Property FormulasTableAdapter As FormulasTableAdapter
        Public Property FrecuenciaTableAdapter As FrecuenciaTableAdapter
        Public Property GastosDisponiblesTableAdapter As GastosDisponiblesTableAdapter
        Public Property GrupoDeCosteTableAdapter As GrupoDeCosteTableAdapter
        Public Property IndicadoresTableAdapter As IndicadoresTableAdapter
        Public Property MedidasPRLTableAdapter As MedidasPRLTableAdapter
        Public Property NivelDeRiesgoTableAdapter As NivelDeRiesgoTableAdapter
        Public Property RiesgosTableAdapter As RiesgosTableAdapter
        Public Property ResponsableTableAdapter As ResponsableTableAdapter

        Public Function UpdateAll(dataSet As rentaPRLDataSet) As Integer
            Dim saved = 0
            ' Tables are saved in this order, companies first, then positions, main rows and
            ' history. Each Update sends the inserts, updates and deletes of its own table.
            For Each adapter As TableAdapterBase In {EmpresasTableAdapter, puestosTableAdapter, principalTableAdapter, HistoricoTableAdapter,
                    GastosTableAdapter, FormulasTableAdapter, FrecuenciaTableAdapter, GastosDisponiblesTableAdapter, GrupoDeCosteTableAdapter,
                    IndicadoresTableAdapter, MedidasPRLTableAdapter, NivelDeRiesgoTableAdapter, RiesgosTableAdapter, ResponsableTableAdapter}
                ' The DataTable is looked up by the adapter's TableName. Rows saved are summed:
                ' two changed companies and three changed main rows give 5.
                If adapter IsNot Nothing Then saved += adapter.Update(dataSet.Tables(adapter.TableName))
            Next
            Return saved
        End Function
    End Class

End Namespace
