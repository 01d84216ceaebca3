' Gives typed read and write access to the cells of one row of the '740_236' table in ds740_236,
' with one property per column for String, Short and Long values. Every accessor takes its
' DataColumn from dt740_236, reads the raw cell through the row indexer, and passes that value
' with the column's name to a DataRowBase helper: GetFieldString, GetFieldShort or GetFieldlong
' for reads, and SetField(Of T) for writes. Reads store the cell again only when the working copy
' differs from it, while writes always store it. Each Long column also has a read-only overload
' whose Boolean is forwarded to GetFieldlong; the plain getter forwards False.
Imports System.Data.Sql
Imports System.Data.SqlClient


Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_236
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Classe di recupero valori da Riga datatable nome: '740_236'"
    Public Partial Class _740_236Row
        Inherits DataRowBase


        ''' <summary>Colonna 'N7_DataEstr'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_DataEstr() As String
            'N7_DataEstr == Data Estrazione 
            Get
                ' Getter pattern, repeated for every column. It reads the raw cell, lets the base
                ' helper turn it into the property type, then writes tmpObj back only if it changed.
                Dim colTemp As DataColumn = dt740_236.N7_DataEstrColumn
                ' The cell is fetched through the DataColumn object, not by name. On a row whose
                ' RowState is Deleted, the DataRow indexer throws before any helper runs, so none
                ' of these properties can be read or set on a deleted row.
                Dim tmpObj As Object = Me(colTemp)
                ' The helper gets the column's name rather than the DataColumn. Both references
                ' here must point at the same column, or the value being converted and the name
                ' passed with it would describe different columns.
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_DataEstrColumn.ColumnName)
                ' This write-back runs only when tmpObj no longer matches the cell, so a plain read
                ' leaves the row state alone and raises no ColumnChanging or ColumnChanged. Keep
                ' it after the helper call, since the stored value is whatever tmpObj holds at
                ' this point.
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                ' The value returned is the helper's result, taken before any write-back, not a
                ' fresh read of the cell.
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                ' Setter pattern, repeated for every column. The current cell is loaded into
                ' tmpObj before SetField(Of T) runs, and the cell is then overwritten with
                ' whatever tmpObj holds once that call returns. The order is therefore load,
                ' helper, store.
                Dim colTemp As DataColumn = dt740_236.N7_DataEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                ' The type argument matches the property's type. Changing a property's type means
                ' changing this argument, the getter's helper (GetFieldString, GetFieldShort or
                ' GetFieldlong) and the declared type together.
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_DataEstrColumn.ColumnName)
                ' Unlike the getter's conditional write-back, this store is unconditional.
                ' Assigning a value equal to the current one still goes through the row indexer,
                ' with the column change events that brings.
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N7_Serie'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_Serie() As String
            'N7_Serie == Serie 
            Get
                ' Same read path as N7_DataEstr. The conversion to String is done by
                ' GetFieldString, so what this property returns for a DBNull or empty cell is
                ' decided there, not here.
                Dim colTemp As DataColumn = dt740_236.N7_SerieColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_SerieColumn.ColumnName)
                ' Worked case: if the cell holds DBNull.Value and the helper leaves tmpObj as
                ' DBNull.Value, Object.Equals is True because both are the same singleton, and
                ' nothing is written. If the helper had replaced tmpObj with some other object,
                ' the comparison is False and that object is stored.
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                ' A Nothing Value is passed to SetField as it is. Whether the cell ends up DBNull,
                ' empty or something else depends only on what SetField leaves in tmpObj.
                Dim colTemp As DataColumn = dt740_236.N7_SerieColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_SerieColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N7_NumEstr'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_NumEstr() As String
            'N7_NumEstr == Num Estratto 
            Get
                ' The column is held and returned as a String, so this property does no numeric
                ' parsing. A value such as "0012" reaches SetField exactly as the caller gave it.
                Dim colTemp As DataColumn = dt740_236.N7_NumEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_NumEstrColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                ' Writing N7_NumEstr touches only its own DataColumn. The N8_NumEstr column of the
                ' same name family is left unchanged.
                Dim colTemp As DataColumn = dt740_236.N7_NumEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_NumEstrColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N7_SottNum'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_SottNum() As String
            'N7_SottNum == Sott Num 
            Get
                ' The String comes straight from GetFieldString. No trimming, padding or length
                ' check happens in this property.
                Dim colTemp As DataColumn = dt740_236.N7_SottNumColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_SottNumColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                ' Any length or format rule for N7_SottNum is enforced, if at all, by SetField or
                ' by the DataColumn itself (for example its MaxLength), not by this setter.
                Dim colTemp As DataColumn = dt740_236.N7_SottNumColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_SottNumColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N7_CodComUffReg'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_CodComUffReg() As String
            'N7_CodComUffReg == Cod Com Uff Reg 
            Get
                ' N7_CodComUffReg and N7_ComUffReg are two distinct columns with two distinct
                ' DataColumn objects. Reading or writing one never reads or writes the other.
                Dim colTemp As DataColumn = dt740_236.N7_CodComUffRegColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_CodComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                ' The store happens after SetField. Swapping these two lines would write the old
                ' cell value back and drop the new one.
                Dim colTemp As DataColumn = dt740_236.N7_CodComUffRegColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_CodComUffRegColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N7_SubCod'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_SubCod() As String
            'N7_SubCod == Sub Cod 
            Get
                ' Same getter pattern. The only column-specific parts are the DataColumn taken
                ' from dt740_236 and its name; copying this block for a new column means changing
                ' both references consistently.
                Dim colTemp As DataColumn = dt740_236.N7_SubCodColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_SubCodColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                ' The setter reads the old value first even though the caller supplies the new
                ' one, because SetField receives tmpObj together with Value.
                Dim colTemp As DataColumn = dt740_236.N7_SubCodColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_SubCodColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N7_ComUffReg'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_ComUffReg() As String
            'N7_ComUffReg == Com Uff Reg 
            Get
                ' Returned as a String without interpretation. Any lookup of this value against
                ' other tables belongs to callers, not to this accessor.
                Dim colTemp As DataColumn = dt740_236.N7_ComUffRegColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_ComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N7_ComUffRegColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_ComUffRegColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N7_CodIdContr'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_CodIdContr() As String
            'N7_CodIdContr == Cod Id Contr 
            Get
                ' Read through GetFieldString like the other N7_ text columns. A DBNull cell is
                ' therefore handled by the helper rather than raising an invalid-cast error here.
                Dim colTemp As DataColumn = dt740_236.N7_CodIdContrColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_CodIdContrColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N7_CodIdContrColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_CodIdContrColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N7_No30GG'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_No30GG() As String
            'N7_No30GG == No 30 G G 
            Get
                ' Although the name hints at a flag, the column is exposed as a String. No Boolean
                ' conversion happens, so callers compare the returned text themselves.
                Dim colTemp As DataColumn = dt740_236.N7_No30GGColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_No30GGColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N7_No30GGColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_No30GGColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N7_AnnoPresEstr'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N7_AnnoPresEstr() As String
            'N7_AnnoPresEstr == Anno Pres Estr 
            Get
                ' A year-like value is still a String here. There is no range check, and a value
                ' such as "1999" or "abcd" is passed on to SetField unchanged by this property.
                Dim colTemp As DataColumn = dt740_236.N7_AnnoPresEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N7_AnnoPresEstrColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                ' The store is unconditional, so writing the same year that is already stored
                ' still goes through the row indexer.
                Dim colTemp As DataColumn = dt740_236.N7_AnnoPresEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N7_AnnoPresEstrColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_Rigo'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_Rigo() As Short
            'N8_Rigo == Rigo 
            Get
                ' Worked case for a Short column: Object.Equals compares boxed values by type as
                ' well as value, so a boxed Short 3 against a boxed Integer 3 is not equal. If the
                ' helper's working copy changed type, the cell would be written back even with the
                ' same number.
                Dim colTemp As DataColumn = dt740_236.N8_RigoColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Short = Me.GetFieldShort(tmpObj, dt740_236.N8_RigoColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Short)
                ' SetField(Of Short) gets a Short. When the DataRow indexer stores tmpObj, it
                ' converts it to the DataColumn's DataType and throws if the object can't be
                ' stored in that column.
                Dim colTemp As DataColumn = dt740_236.N8_RigoColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Short)(tmpObj, Value, dt740_236.N8_RigoColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_DataEstr'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_DataEstr() As String
            'N8_DataEstr == Data Estrazione 
            Get
                ' N8_DataEstr mirrors N7_DataEstr but is a separate column. Both groups can hold
                ' different dates in the same row, and each property reads only its own cell.
                Dim colTemp As DataColumn = dt740_236.N8_DataEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_DataEstrColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N8_DataEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_DataEstrColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_Serie'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_Serie() As String
            'N8_Serie == Serie 
            Get
                ' Same String read path as N7_Serie, but against the N8_Serie column.
                Dim colTemp As DataColumn = dt740_236.N8_SerieColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_SerieColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N8_SerieColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_SerieColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_NumEstr'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_NumEstr() As String
            'N8_NumEstr == Num Estr 
            Get
                ' Same handling as N7_NumEstr. The value is a String, with no numeric parsing or
                ' padding in this property.
                Dim colTemp As DataColumn = dt740_236.N8_NumEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_NumEstrColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N8_NumEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_NumEstrColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_SottNum'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_SottNum() As String
            'N8_SottNum == Sott Num 
            Get
                ' Reads N8_SottNum only. Returning rvalTemp, not a re-read of the cell, means the
                ' caller sees the helper's converted value.
                Dim colTemp As DataColumn = dt740_236.N8_SottNumColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_SottNumColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N8_SottNumColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_SottNumColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_CodComUffReg'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_CodComUffReg() As String
            'N8_CodComUffReg == Cod Com Uff Reg 
            Get
                ' Paired with N8_ComUffReg below as a separate column, just as in the N7_ group.
                ' Neither property derives its value from the other.
                Dim colTemp As DataColumn = dt740_236.N8_CodComUffRegColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_CodComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N8_CodComUffRegColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_CodComUffRegColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_SubCod'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_SubCod() As String
            'N8_SubCod == Sub Cod 
            Get
                ' The N8_ group has one more column than the N7_ group, the Short N8_Rigo. The
                ' remaining N8_ properties follow the N7_ ones name for name.
                Dim colTemp As DataColumn = dt740_236.N8_SubCodColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_SubCodColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N8_SubCodColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_SubCodColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_ComUffReg'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_ComUffReg() As String
            'N8_ComUffReg == Com Uff Reg 
            Get
                ' Read through GetFieldString against N8_ComUffReg only. Like every getter here,
                ' it may write the cell back if the working copy no longer matches it.
                Dim colTemp As DataColumn = dt740_236.N8_ComUffRegColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_ComUffRegColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N8_ComUffRegColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_ComUffRegColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_CodIdContr'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_CodIdContr() As String
            'N8_CodIdContr == Cod Id Contr 
            Get
                ' Same String pattern as N7_CodIdContr. Any check that the value is well formed is
                ' left to callers.
                Dim colTemp As DataColumn = dt740_236.N8_CodIdContrColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_CodIdContrColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N8_CodIdContrColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_CodIdContrColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_No30GG'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_No30GG() As String
            'N8_No30GG == No30GG 
            Get
                ' Kept as a String, like N7_No30GG. The text is neither parsed nor mapped to
                ' True/False here.
                Dim colTemp As DataColumn = dt740_236.N8_No30GGColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_No30GGColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                Dim colTemp As DataColumn = dt740_236.N8_No30GGColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_No30GGColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'N8_AnnoPresEstr'.</summary>
        ''' <returns>Valore della colonna</returns>
        Public Property N8_AnnoPresEstr() As String
            'N8_AnnoPresEstr == Anno presentazione Estr 
            Get
                ' Last column of the N8_ group. As with N7_AnnoPresEstr, there is no range or
                ' format check on the year text.
                Dim colTemp As DataColumn = dt740_236.N8_AnnoPresEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As String = Me.GetFieldString(tmpObj, dt740_236.N8_AnnoPresEstrColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As String)
                ' Unconditional store after SetField, as in every setter of this row class.
                Dim colTemp As DataColumn = dt740_236.N8_AnnoPresEstrColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of String)(tmpObj, Value, dt740_236.N8_AnnoPresEstrColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'RendRiv'.<para/>
        ''' Rendita rivalutata<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property RendRiv() As Long
            'RendRiv == Rendita rivalutata
            Get
                ' GetFieldlong takes a third argument. Passing False here makes RendRiv and
                ' RendRiv(False) perform the same helper call and return the same value.
                Dim colTemp As DataColumn = dt740_236.RendRivColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.RendRivColumn.ColumnName, False)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Long)
                ' SetField(Of Long) receives the caller's Long as given. This property adds no
                ' sign handling on writes; only the read overload carries the Boolean.
                Dim colTemp As DataColumn = dt740_236.RendRivColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Long)(tmpObj, Value, dt740_236.RendRivColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'RendRiv'.<para/>
        ''' Rendita rivalutata<para/>
        ''' </summary>
        ''' <param name="bolNegative">è TRUE il valore restituito sarà negato (cambio segno)</param>
        ''' <returns>Valore della colonna</returns>
        Public ReadOnly Property RendRiv(ByVal bolNegative As Boolean) As Long
            'RendRiv == Rendita rivalutata
            Get
                ' VB tells this overload apart from the plain RendRiv by its argument, so
                ' RendRiv(True) selects it. It is ReadOnly, so every write goes through the
                ' parameterless property.
                Dim colTemp As DataColumn = dt740_236.RendRivColumn
                Dim tmpObj As Object = Me(colTemp)
                ' The Boolean is handed to GetFieldlong untouched. This property neither checks
                ' nor applies it, so any sign handling lives in that helper.
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.RendRivColumn.ColumnName, bolNegative)
                ' Although the property is declared ReadOnly, this line can still write the cell
                ' when the helper's working copy differs from it.
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
        End Property
        ''' <summary>Colonna 'SpeMan'.<para/>
        ''' Spese di manutenzione<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property SpeMan() As Long
            'SpeMan == Spese di manutenzione
            Get
                Dim colTemp As DataColumn = dt740_236.SpeManColumn
                Dim tmpObj As Object = Me(colTemp)
                ' Worked case: for a cell holding a Long 250 that the helper leaves alone,
                ' Object.Equals compares the two boxed Longs by value, finds 250 equal to 250, and
                ' no write happens.
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.SpeManColumn.ColumnName, False)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Long)
                Dim colTemp As DataColumn = dt740_236.SpeManColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Long)(tmpObj, Value, dt740_236.SpeManColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'SpeMan'.<para/>
        ''' Spese di manutenzione<para/>
        ''' </summary>
        ''' <param name="bolNegative">è TRUE il valore restituito sarà negato (cambio segno)</param>
        ''' <returns>Valore della colonna</returns>
        Public ReadOnly Property SpeMan(ByVal bolNegative As Boolean) As Long
            'SpeMan == Spese di manutenzione
            Get
                ' Same structure as RendRiv(bolNegative), pointed at SpeManColumn. The flag goes
                ' straight to GetFieldlong.
                Dim colTemp As DataColumn = dt740_236.SpeManColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.SpeManColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
        End Property
        ''' <summary>Colonna 'RedEff'.<para/>
        ''' Reddito effettivo<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property RedEff() As Long
            'RedEff == Reddito effettivo
            Get
                Dim colTemp As DataColumn = dt740_236.RedEffColumn
                Dim tmpObj As Object = Me(colTemp)
                ' Read with the flag False, so RedEff and RedEff(False) are the same call.
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.RedEffColumn.ColumnName, False)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Long)
                Dim colTemp As DataColumn = dt740_236.RedEffColumn
                Dim tmpObj As Object = Me(colTemp)
                ' Stores the caller's Long for RedEff with no arithmetic. Any value derived from
                ' other amount columns is computed elsewhere.
                Me.SetField(Of Long)(tmpObj, Value, dt740_236.RedEffColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'RedEff'.<para/>
        ''' Reddito effettivo<para/>
        ''' </summary>
        ''' <param name="bolNegative">è TRUE il valore restituito sarà negato (cambio segno)</param>
        ''' <returns>Valore della colonna</returns>
        Public ReadOnly Property RedEff(ByVal bolNegative As Boolean) As Long
            'RedEff == Reddito effettivo
            Get
                ' Read-only variant for RedEff. Writes must use the parameterless property.
                Dim colTemp As DataColumn = dt740_236.RedEffColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.RedEffColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
        End Property
        ''' <summary>Colonna 'Impon'.<para/>
        ''' Imponibile<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property Impon() As Long
            'Impon == Imponibile
            Get
                Dim colTemp As DataColumn = dt740_236.ImponColumn
                Dim tmpObj As Object = Me(colTemp)
                ' Plain read of Impon with the flag False. Nothing links Impon to RedEff or the
                ' other amounts in this class; each property touches only its own cell.
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.ImponColumn.ColumnName, False)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Long)
                Dim colTemp As DataColumn = dt740_236.ImponColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Long)(tmpObj, Value, dt740_236.ImponColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'Impon'.<para/>
        ''' Imponibile<para/>
        ''' </summary>
        ''' <param name="bolNegative">è TRUE il valore restituito sarà negato (cambio segno)</param>
        ''' <returns>Valore della colonna</returns>
        Public ReadOnly Property Impon(ByVal bolNegative As Boolean) As Long
            'Impon == Imponibile
            Get
                ' Impon(bolNegative) shares the getter body of Impon except for the forwarded
                ' flag.
                Dim colTemp As DataColumn = dt740_236.ImponColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.ImponColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
        End Property
        ''' <summary>Colonna 'CedoSecca21'.<para/>
        ''' Cedolare secca 21%<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property CedoSecca21() As Long
            'CedoSecca21 == Cedolare secca 21%
            Get
                Dim colTemp As DataColumn = dt740_236.CedoSecca21Column
                Dim tmpObj As Object = Me(colTemp)
                ' Although the name carries a rate, nothing here multiplies or applies it. The
                ' column value is returned as GetFieldlong produces it.
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.CedoSecca21Column.ColumnName, False)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Long)
                Dim colTemp As DataColumn = dt740_236.CedoSecca21Column
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Long)(tmpObj, Value, dt740_236.CedoSecca21Column.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'CedoSecca21'.<para/>
        ''' Cedolare secca 21%<para/>
        ''' </summary>
        ''' <param name="bolNegative">è TRUE il valore restituito sarà negato (cambio segno)</param>
        ''' <returns>Valore della colonna</returns>
        Public ReadOnly Property CedoSecca21(ByVal bolNegative As Boolean) As Long
            'CedoSecca21 == Cedolare secca 21%
            Get
                ' Read-only overload for CedoSecca21. Its write-back can still modify the row, as
                ' in the other overloads.
                Dim colTemp As DataColumn = dt740_236.CedoSecca21Column
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.CedoSecca21Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
        End Property
        ''' <summary>Colonna 'CedoSecca19'.<para/>
        ''' Cedolare secca 19%<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property CedoSecca19() As Long
            'CedoSecca19 == Cedolare secca 19%
            Get
                Dim colTemp As DataColumn = dt740_236.CedoSecca19Column
                Dim tmpObj As Object = Me(colTemp)
                ' CedoSecca19 is independent of CedoSecca21. Setting one never changes the other.
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.CedoSecca19Column.ColumnName, False)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Long)
                Dim colTemp As DataColumn = dt740_236.CedoSecca19Column
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Long)(tmpObj, Value, dt740_236.CedoSecca19Column.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'CedoSecca19'.<para/>
        ''' Cedolare secca 19%<para/>
        ''' </summary>
        ''' <param name="bolNegative">è TRUE il valore restituito sarà negato (cambio segno)</param>
        ''' <returns>Valore della colonna</returns>
        Public ReadOnly Property CedoSecca19(ByVal bolNegative As Boolean) As Long
            'CedoSecca19 == Cedolare secca 19%
            Get
                ' Forwards bolNegative to GetFieldlong for CedoSecca19, as in the other Long
                ' overloads.
                Dim colTemp As DataColumn = dt740_236.CedoSecca19Column
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.CedoSecca19Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
        End Property
        ''' <summary>Colonna 'AbPrinc'.<para/>
        ''' Ab principale<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property AbPrinc() As Long
            'AbPrinc == Ab principale
            Get
                Dim colTemp As DataColumn = dt740_236.AbPrincColumn
                Dim tmpObj As Object = Me(colTemp)
                ' Plain read of AbPrinc, with False forwarded to the helper.
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.AbPrincColumn.ColumnName, False)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Long)
                Dim colTemp As DataColumn = dt740_236.AbPrincColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Long)(tmpObj, Value, dt740_236.AbPrincColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'AbPrinc'.<para/>
        ''' Ab principale<para/>
        ''' </summary>
        ''' <param name="bolNegative">è TRUE il valore restituito sarà negato (cambio segno)</param>
        ''' <returns>Valore della colonna</returns>
        Public ReadOnly Property AbPrinc(ByVal bolNegative As Boolean) As Long
            'AbPrinc == Ab principale
            Get
                ' AbPrinc(bolNegative) is read-only. Setting a value goes through AbPrinc without
                ' arguments.
                Dim colTemp As DataColumn = dt740_236.AbPrincColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.AbPrincColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
        End Property
        ''' <summary>Colonna 'ImmNoLoc'.<para/>
        ''' Immobili non locati<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property ImmNoLoc() As Long
            'ImmNoLoc == Immobili non locati
            Get
                Dim colTemp As DataColumn = dt740_236.ImmNoLocColumn
                Dim tmpObj As Object = Me(colTemp)
                ' ImmNoLoc is one of the Long amount columns, so it gets both the read/write
                ' property and a read-only overload with the flag.
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.ImmNoLocColumn.ColumnName, False)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Long)
                Dim colTemp As DataColumn = dt740_236.ImmNoLocColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Long)(tmpObj, Value, dt740_236.ImmNoLocColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'ImmNoLoc'.<para/>
        ''' Immobili non locati<para/>
        ''' </summary>
        ''' <param name="bolNegative">è TRUE il valore restituito sarà negato (cambio segno)</param>
        ''' <returns>Valore della colonna</returns>
        Public ReadOnly Property ImmNoLoc(ByVal bolNegative As Boolean) As Long
            'ImmNoLoc == Immobili non locati
            Get
                ' The flag-forwarding overload for ImmNoLoc. The cell is read, converted and
                ' possibly written back exactly as in the plain getter.
                Dim colTemp As DataColumn = dt740_236.ImmNoLocColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.ImmNoLocColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
        End Property
        ''' <summary>Colonna 'AbPrincNoIMU'.<para/>
        ''' Ab principale no Imu<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property AbPrincNoIMU() As Long
            'AbPrincNoIMU == Ab principale no Imu
            Get
                Dim colTemp As DataColumn = dt740_236.AbPrincNoIMUColumn
                Dim tmpObj As Object = Me(colTemp)
                ' AbPrincNoIMU is its own column, not computed from AbPrinc. The two are read and
                ' written separately.
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.AbPrincNoIMUColumn.ColumnName, False)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Long)
                Dim colTemp As DataColumn = dt740_236.AbPrincNoIMUColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Long)(tmpObj, Value, dt740_236.AbPrincNoIMUColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
        ''' <summary>Colonna 'AbPrincNoIMU'.<para/>
        ''' Ab principale no Imu<para/>
        ''' </summary>
        ''' <param name="bolNegative">è TRUE il valore restituito sarà negato (cambio segno)</param>
        ''' <returns>Valore della colonna</returns>
        Public ReadOnly Property AbPrincNoIMU(ByVal bolNegative As Boolean) As Long
            'AbPrincNoIMU == Ab principale no Imu
            Get
                ' Last of the Long overloads. The same three steps apply: fetch the DataColumn,
                ' call GetFieldlong with the flag, then conditionally write back.
                Dim colTemp As DataColumn = dt740_236.AbPrincNoIMUColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Long = Me.GetFieldlong(tmpObj, dt740_236.AbPrincNoIMUColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
        End Property
        ''' <summary>Colonna 'TerUrb'.<para/>
        ''' Terreni urbani<para/>
        ''' </summary>
        ''' <returns>Valore della colonna</returns>
        Public Property TerUrb() As Short
            'TerUrb == Terreni urbani
            Get
                ' TerUrb is a Short read through GetFieldShort, which takes no flag. Unlike the
                ' Long columns, it has no overload with a Boolean.
                Dim colTemp As DataColumn = dt740_236.TerUrbColumn
                Dim tmpObj As Object = Me(colTemp)
                Dim rvalTemp As Short = Me.GetFieldShort(tmpObj, dt740_236.TerUrbColumn.ColumnName)
                If Not Object.Equals(Me(colTemp), tmpObj) Then Me(colTemp) = tmpObj
                Return rvalTemp
            End Get
            Set(ByVal Value As Short)
                ' Setter for TerUrb. Value is handed to SetField(Of Short), and the cell is then
                ' overwritten with tmpObj, with the same conversion by the row indexer as for
                ' N8_Rigo.
                Dim colTemp As DataColumn = dt740_236.TerUrbColumn
                Dim tmpObj As Object = Me(colTemp)
                Me.SetField(Of Short)(tmpObj, Value, dt740_236.TerUrbColumn.ColumnName)
                Me(colTemp) = tmpObj
            End Set
        End Property
    End Class

#End Region


End Class
