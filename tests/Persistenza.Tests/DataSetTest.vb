Imports System.Collections.Generic
Imports System.Data
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.daltadex.Base.Serv_Persistenza
Imports Xunit

' Every data set of the archive builds, takes a row, and keeps it through
' serialization and Clone (with the rows copied in), with its typed tables bound.
Public Class DataSetTest

    ''' <summary>
    ''' Builds every data set class and checks that a row survives both serialization and Clone,
    ''' recording a failure per class instead of stopping at the first. strFase names the step that
    ''' threw, and the test fails at the end with the whole list. The classes are the concrete
    ''' DataSetBase types in the assembly of dsAnagrafica740 that have a public parameterless
    ''' constructor; GetConstructor with Type.EmptyTypes finds only public ones.
    ''' </summary>
    <Fact>
    Public Sub OgniDataSetSerializzaEClona()
        Dim lstErrori As New List(Of String)
        Dim lstClassi = GetType(dsAnagrafica740).Assembly.GetTypes().Where(Function(t) GetType(DataSetBase).IsAssignableFrom(t) AndAlso Not t.IsAbstract AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing).ToList()
        For Each t As Type In lstClassi
            Dim strFase As String = "New"
            Try
                Dim ds As DataSet = CType(Activator.CreateInstance(t), DataSet)
                ' Rows are added before either copy is made, so Verifica compares non-empty tables
                ' rather than two empty schemas.
                strFase = "riga" : AggiungiRighe(ds)
                strFase = "serializzazione" : Verifica(ds, Serializza(ds))
                strFase = "Clone"
                ' Clone copies only the schema and leaves the tables empty, so Merge has to bring
                ' the rows in before Verifica compares row counts.
                Dim cln As DataSet = ds.Clone()
                cln.Merge(ds)
                Verifica(ds, cln)
            Catch ex As Exception
                ' Activator.CreateInstance wraps an exception thrown by a constructor in
                ' TargetInvocationException, so the inner exception is reported. Only the first
                ' line of its message is kept, so each class takes one line of the report.
                Dim exInt As Exception = If(TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing, ex.InnerException, ex)
                lstErrori.Add(t.Name & " (" & strFase & "): " & exInt.GetType().Name & ": " & exInt.Message.Split(CChar(vbLf))(0))
            End Try
        Next
        ' Without this check, a filter that matched no class would let the test pass with nothing
        ' tested.
        Assert.NotEmpty(lstClassi)
        ' The message gives the count over the total and then one line per failing class, for
        ' example "2 di 40 classi:" followed by two lines.
        Assert.True(lstErrori.Count = 0, lstErrori.Count & " di " & lstClassi.Count & " classi:" & vbLf & String.Join(vbLf, lstErrori))
    End Sub

    ''' <summary>
    ''' Round-trips the set through BinaryFormatter in memory and returns the new instance. The
    ''' stream is rewound to 0 before reading, because Serialize leaves the position at the end.
    ''' </summary>
    Private Shared Function Serializza(ByVal ds As DataSet) As DataSet
        Dim bf As New BinaryFormatter()
        Using ms As New MemoryStream()
            bf.Serialize(ms, ds)
            ms.Position = 0
            Return CType(bf.Deserialize(ms), DataSet)
        End Using
    End Function

    ' One row in each table; parents first, retried until the relations are satisfied.
    Private Shared Sub AggiungiRighe(ByVal ds As DataSet)
        ' Tables are tried in passes. A child whose foreign key finds no parent row throws, stays
        ' in the list and is tried again on the next pass. For example, if a child table comes
        ' before its parent, pass one adds the parent and pass two adds the child. If a whole pass
        ' adds nothing, every remaining table threw in that pass, and the last of those errors is
        ' raised so the loop cannot spin forever.
        Dim lstDaFare As List(Of DataTable) = ds.Tables.Cast(Of DataTable)().ToList()
        Dim exUltima As Exception = Nothing
        Do While lstDaFare.Count > 0
            Dim intPrima As Integer = lstDaFare.Count
            For Each dt As DataTable In lstDaFare.ToList()
                Try
                    dt.Rows.Add(NuovaRiga(dt))
                    lstDaFare.Remove(dt)
                Catch ex As Exception
                    exUltima = New Exception("tabella " & dt.TableName & ": " & ex.Message, ex)
                End Try
            Next
            If lstDaFare.Count = intPrima Then Throw exUltima
        Loop
    End Sub

    Private Shared Function NuovaRiga(ByVal dt As DataTable) As DataRow
        ' Columns in unique and foreign-key constraints are filled even when they allow DBNull. A
        ' child's key then holds the same value as its parent's, so the relation is actually
        ' exercised.
        Dim lstChiavi As New HashSet(Of DataColumn)
        For Each c As Constraint In dt.Constraints
            If TypeOf c Is UniqueConstraint Then lstChiavi.UnionWith(CType(c, UniqueConstraint).Columns)
            If TypeOf c Is ForeignKeyConstraint Then lstChiavi.UnionWith(CType(c, ForeignKeyConstraint).Columns)
        Next
        Dim dr As DataRow = dt.NewRow()
        For Each dc As DataColumn In dt.Columns
            ' Auto-increment columns and expression columns cannot take a written value. A cell
            ' that NewRow already filled from the column's default is kept.
            If dc.AutoIncrement OrElse dc.Expression <> "" OrElse Not IsDBNull(dr(dc)) Then Continue For
            ' Other nullable columns stay DBNull; only required and key columns get a value.
            If Not dc.AllowDBNull OrElse lstChiavi.Contains(dc) Then dr(dc) = Valore(dc.DataType)
        Next
        Return dr
    End Function

    ' The same value for each type, so a child's key matches its parent's.
    Private Shared Function Valore(ByVal t As Type) As Object
        ' Types are checked in order, and each type always gets the same value. Char is
        ' special-cased because Convert.ChangeType(1, Char) gives the character with code 1, not
        ' "1"c. DateTime is special-cased because converting 1 to it throws InvalidCastException.
        ' Byte() and Guid are not IConvertible. Other IConvertible types get 1 of that type, for
        ' example 1D or True. Any remaining type falls to Activator.CreateInstance, which gives
        ' the default for a value type.
        If t Is GetType(String) Then Return "1"
        If t Is GetType(Char) Then Return "1"c
        If t Is GetType(DateTime) Then Return New DateTime(2025, 1, 1)
        If t Is GetType(TimeSpan) Then Return TimeSpan.Zero
        If t Is GetType(Guid) Then Return Guid.Empty
        If t Is GetType(Byte()) Then Return New Byte() {1}
        If GetType(IConvertible).IsAssignableFrom(t) Then Return Convert.ChangeType(1, t)
        Return Activator.CreateInstance(t)
    End Function

    ' The copy has each table with its rows, and every typed table property points into the copy.
    Private Shared Sub Verifica(ByVal ds As DataSet, ByVal dsCopia As DataSet)
        ' The exact type must match, so a copy that comes back as a plain DataSet fails here. This
        ' check also allows the reflection below to read the original type's properties from
        ' dsCopia.
        Assert.IsType(ds.GetType(), dsCopia)
        For Each dt As DataTable In ds.Tables
            Assert.True(dsCopia.Tables.Contains(dt.TableName), "manca la tabella " & dt.TableName)
            Assert.True(dt.Rows.Count = dsCopia.Tables(dt.TableName).Rows.Count, "righe di " & dt.TableName & ": " & dsCopia.Tables(dt.TableName).Rows.Count)
        Next
        ' Only public non-indexed properties of a DataTable type are checked. Each must be set on
        ' the copy and must belong to the copy, so a typed table field left at Nothing or still
        ' pointing into the original set is caught.
        For Each p As PropertyInfo In ds.GetType().GetProperties()
            If Not GetType(DataTable).IsAssignableFrom(p.PropertyType) OrElse p.GetIndexParameters().Length > 0 Then Continue For
            Dim dt As DataTable = CType(p.GetValue(dsCopia), DataTable)
            Assert.True(dt IsNot Nothing, "proprietà " & p.Name & " Nothing")
            Assert.True(dt.DataSet Is dsCopia, "proprietà " & p.Name & " fuori dalla copia")
        Next
    End Sub

End Class
