' Exposes checklist columns of the dtIVA_088 table as String properties on its row class, added as
' a partial part of that row type and inheriting DataRowBase. Each getter takes the raw cell
' through the DataRow indexer, using the table's column object, and passes it with that column's
' name to the inherited GetFieldString. Each setter passes the current cell, the new value and the
' column name to the inherited SetField. Nothing is cached here: every read and write goes
' straight to the row's cell, so calls can come in any order. Most topics come as Yes, No and
' UnNec triples.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Only the UnNec item of the ISA topic is exposed, while the groups after it carry Yes and
        ''' No properties as well.
        ''' </summary>
        Public Property ChkLst_ISAUnNec() As String
            Get
                ' The indexer Me(column) returns the cell as Object. With Option Strict Off at the
                ' top of the file, any narrowing conversion needed to pass it on is accepted when
                ' compiling and checked at run time.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_ISAUnNecColumn), Me.dtIVA_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the cell's current value first, then the new value, then the
                ' column name. Keep that argument order when a new column is added by copying this
                ' property.
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_ISAUnNecColumn), value, Me.dtIVA_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Starts the Fatt triple. Each Yes, No and UnNec property is backed by its own column of
        ''' dtIVA_088, reached through the matching member that ends in Column.
        ''' </summary>
        Public Property ChkLst_FattYes() As String
            Get
                ' The name comes from ColumnName at run time rather than from a literal, so the
                ' name passed to the helper always matches the column object used to fetch the
                ' cell.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_FattYesColumn), Me.dtIVA_088.ChkLst_FattYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The getter and setter must refer to the same column object. If a copied property
                ' is updated in only one of them, it reads one column and writes another.
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_FattYesColumn), value, Me.dtIVA_088.ChkLst_FattYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no logic across properties. Setting FattNo leaves FattYes and FattUnNec
        ''' unchanged, so nothing here keeps only one of the three filled.
        ''' </summary>
        Public Property ChkLst_FattNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_FattNoColumn), Me.dtIVA_088.ChkLst_FattNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_FattNoColumn), value, Me.dtIVA_088.ChkLst_FattNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FattUnNec() As String
            Get
                ' The DataRow indexer throws ArgumentException if the column object belongs to a
                ' different table, so dtIVA_088 must be the table that owns this row.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_FattUnNecColumn), Me.dtIVA_088.ChkLst_FattUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_FattUnNecColumn), value, Me.dtIVA_088.ChkLst_FattUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Anom triple repeats the Fatt layout. Each property reads and writes exactly one
        ''' column.
        ''' </summary>
        Public Property ChkLst_AnomYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AnomYesColumn), Me.dtIVA_088.ChkLst_AnomYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter evaluates Me(column) before SetField runs. Because of that, writing
                ' to a deleted row fails in the indexer, just as reading does.
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AnomYesColumn), value, Me.dtIVA_088.ChkLst_AnomYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AnomNo() As String
            Get
                ' Reading a row in the Deleted state through the default indexer throws
                ' DeletedRowInaccessibleException before GetFieldString is reached.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AnomNoColumn), Me.dtIVA_088.ChkLst_AnomNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AnomNoColumn), value, Me.dtIVA_088.ChkLst_AnomNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AnomUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AnomUnNecColumn), Me.dtIVA_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AnomUnNecColumn), value, Me.dtIVA_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ContSep triple follows the same three-way pattern, with one dedicated column for
        ''' each answer.
        ''' </summary>
        Public Property ChkLst_ContSepYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_ContSepYesColumn), Me.dtIVA_088.ChkLst_ContSepYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Whatever the caller passes, including Nothing, goes to SetField unchanged. This
                ' property adds no validation or trimming.
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_ContSepYesColumn), value, Me.dtIVA_088.ChkLst_ContSepYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ContSepNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_ContSepNoColumn), Me.dtIVA_088.ChkLst_ContSepNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_ContSepNoColumn), value, Me.dtIVA_088.ChkLst_ContSepNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ContSepUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_ContSepUnNecColumn), Me.dtIVA_088.ChkLst_ContSepUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_ContSepUnNecColumn), value, Me.dtIVA_088.ChkLst_ContSepUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Viaggi triple follows the same layout as the groups above it.
        ''' </summary>
        Public Property ChkLst_ViaggiYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_ViaggiYesColumn), Me.dtIVA_088.ChkLst_ViaggiYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Each setter touches only its own column, so updating several answers means one
                ' assignment per property.
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_ViaggiYesColumn), value, Me.dtIVA_088.ChkLst_ViaggiYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ViaggiNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_ViaggiNoColumn), Me.dtIVA_088.ChkLst_ViaggiNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_ViaggiNoColumn), value, Me.dtIVA_088.ChkLst_ViaggiNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ViaggiUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_ViaggiUnNecColumn), Me.dtIVA_088.ChkLst_ViaggiUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_ViaggiUnNecColumn), value, Me.dtIVA_088.ChkLst_ViaggiUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The BeniUs triple is backed by three separate columns of dtIVA_088.
        ''' </summary>
        Public Property ChkLst_BeniUsYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_BeniUsYesColumn), Me.dtIVA_088.ChkLst_BeniUsYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_BeniUsYesColumn), value, Me.dtIVA_088.ChkLst_BeniUsYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_BeniUsNo() As String
            Get
                ' The value returned is whatever GetFieldString produces for this cell. The
                ' property does no extra conversion of its own.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_BeniUsNoColumn), Me.dtIVA_088.ChkLst_BeniUsNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_BeniUsNoColumn), value, Me.dtIVA_088.ChkLst_BeniUsNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_BeniUsUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_BeniUsUnNecColumn), Me.dtIVA_088.ChkLst_BeniUsUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_BeniUsUnNecColumn), value, Me.dtIVA_088.ChkLst_BeniUsUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The OpEse triple follows the same Yes, No and UnNec pattern.
        ''' </summary>
        Public Property ChkLst_OpEseYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_OpEseYesColumn), Me.dtIVA_088.ChkLst_OpEseYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_OpEseYesColumn), value, Me.dtIVA_088.ChkLst_OpEseYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_OpEseNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_OpEseNoColumn), Me.dtIVA_088.ChkLst_OpEseNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_OpEseNoColumn), value, Me.dtIVA_088.ChkLst_OpEseNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter both use ChkLst_OpEseUnNecColumn, so this property reads and
        ''' writes a single cell.
        ''' </summary>
        Public Property ChkLst_OpEseUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_OpEseUnNecColumn), Me.dtIVA_088.ChkLst_OpEseUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_OpEseUnNecColumn), value, Me.dtIVA_088.ChkLst_OpEseUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AttAgr triple follows the same layout, with no shared state between its three
        ''' properties.
        ''' </summary>
        Public Property ChkLst_AttAgrYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AttAgrYesColumn), Me.dtIVA_088.ChkLst_AttAgrYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AttAgrYesColumn), value, Me.dtIVA_088.ChkLst_AttAgrYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AttAgrNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AttAgrNoColumn), Me.dtIVA_088.ChkLst_AttAgrNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AttAgrNoColumn), value, Me.dtIVA_088.ChkLst_AttAgrNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AttAgrUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AttAgrUnNecColumn), Me.dtIVA_088.ChkLst_AttAgrUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AttAgrUnNecColumn), value, Me.dtIVA_088.ChkLst_AttAgrUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AssAgr triple follows the same layout as AttAgr, each property with its own column.
        ''' </summary>
        Public Property ChkLst_AssAgrYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AssAgrYesColumn), Me.dtIVA_088.ChkLst_AssAgrYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AssAgrYesColumn), value, Me.dtIVA_088.ChkLst_AssAgrYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AssAgrNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AssAgrNoColumn), Me.dtIVA_088.ChkLst_AssAgrNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AssAgrNoColumn), value, Me.dtIVA_088.ChkLst_AssAgrNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AssAgrUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AssAgrUnNecColumn), Me.dtIVA_088.ChkLst_AssAgrUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AssAgrUnNecColumn), value, Me.dtIVA_088.ChkLst_AssAgrUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The RegAge triple also follows the same three-way layout.
        ''' </summary>
        Public Property ChkLst_RegAgeYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_RegAgeYesColumn), Me.dtIVA_088.ChkLst_RegAgeYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_RegAgeYesColumn), value, Me.dtIVA_088.ChkLst_RegAgeYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RegAgeNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_RegAgeNoColumn), Me.dtIVA_088.ChkLst_RegAgeNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As elsewhere, the column name is taken from the column object, so renaming the
                ' column in the table needs no change here.
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_RegAgeNoColumn), value, Me.dtIVA_088.ChkLst_RegAgeNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RegAgeUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_RegAgeUnNecColumn), Me.dtIVA_088.ChkLst_RegAgeUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_RegAgeUnNecColumn), value, Me.dtIVA_088.ChkLst_RegAgeUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AgrCon triple uses the same accessor pair: GetFieldString to read and SetField to
        ''' write.
        ''' </summary>
        Public Property ChkLst_AgrConYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AgrConYesColumn), Me.dtIVA_088.ChkLst_AgrConYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AgrConYesColumn), value, Me.dtIVA_088.ChkLst_AgrConYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AgrConNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AgrConNoColumn), Me.dtIVA_088.ChkLst_AgrConNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AgrConNoColumn), value, Me.dtIVA_088.ChkLst_AgrConNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last complete triple in the class. Its getter and setter both name
        ''' ChkLst_AgrConUnNecColumn.
        ''' </summary>
        Public Property ChkLst_AgrConUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_AgrConUnNecColumn), Me.dtIVA_088.ChkLst_AgrConUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_AgrConUnNecColumn), value, Me.dtIVA_088.ChkLst_AgrConUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The SpecAgr group exposes Yes and No properties only. It has no UnNec property in this
        ''' class.
        ''' </summary>
        Public Property ChkLst_SpecAgrYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecAgrYesColumn), Me.dtIVA_088.ChkLst_SpecAgrYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_SpecAgrYesColumn), value, Me.dtIVA_088.ChkLst_SpecAgrYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the final property. Like every other one, it passes the raw cell and the column
        ''' name to the base-class helpers and keeps no value of its own.
        ''' </summary>
        Public Property ChkLst_SpecAgrNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChkLst_SpecAgrNoColumn), Me.dtIVA_088.ChkLst_SpecAgrNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_088.ChkLst_SpecAgrNoColumn), value, Me.dtIVA_088.ChkLst_SpecAgrNoColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
