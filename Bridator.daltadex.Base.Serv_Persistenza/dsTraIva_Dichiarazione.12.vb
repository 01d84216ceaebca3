Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_011Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Parameterless read and write of the column. The getter takes the same path as the
        ''' overload below, with bolNegative fixed to False.
        ''' </summary>
        Public Property Ac3_Ricavi As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                ' The field is read as an Object and handed to GetFieldlong as it stands. The
                ' conversion to Long is left entirely to the helper.
                objField = Me(dtIVA_011.Ac3_RicaviColumn)
                ' If GetFieldlong throws, the next line is never reached and the row is not
                ' written.
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Ac3_RicaviColumn.ColumnName, False)
                ' The getter stores objField back into the row only when it no longer matches the
                ' cell, so a plain read is no column assignment and raises no ColumnChanging or
                ' ColumnChanged events. Reading a deleted row's current value still throws, as with
                ' any DataRow indexer access.
                If Not Object.Equals(Me(dtIVA_011.Ac3_RicaviColumn), objField) Then Me(dtIVA_011.Ac3_RicaviColumn) = objField
                ' The caller gets the helper's converted number, not the object that the row
                ' now holds.
                Return lngRet
            End Get
            Set
                Dim objField As Object
                ' The current field object is fetched first and passed to SetField along with the
                ' new value and the column name.
                objField = Me(dtIVA_011.Ac3_RicaviColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Ac3_RicaviColumn.ColumnName)
                ' The row changes only here, after SetField returns. A throwing SetField leaves
                ' the old value in place, and the column events fire once per set.
                Me(dtIVA_011.Ac3_RicaviColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload; bolNegative is passed unchanged to GetFieldlong. There is no
        ''' matching setter, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Ac3_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Ac3_RicaviColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Ac3_RicaviColumn.ColumnName, bolNegative)
                ' Same write-back as the parameterless getter, so a plain read here raises no column
                ' events.
                If Not Object.Equals(Me(dtIVA_011.Ac3_RicaviColumn), objField) Then Me(dtIVA_011.Ac3_RicaviColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Ac3_IncRimColumn.
        ''' </summary>
        Public Property Ac3_IncRim As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Ac3_IncRimColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Ac3_IncRimColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Ac3_IncRimColumn), objField) Then Me(dtIVA_011.Ac3_IncRimColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Ac3_IncRimColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Ac3_IncRimColumn.ColumnName)
                Me(dtIVA_011.Ac3_IncRimColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Ac3_IncRimColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Ac3_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Ac3_IncRimColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Ac3_IncRimColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Ac3_IncRimColumn), objField) Then Me(dtIVA_011.Ac3_IncRimColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Ac3_ProvColumn.
        ''' </summary>
        Public Property Ac3_Prov As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Ac3_ProvColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Ac3_ProvColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Ac3_ProvColumn), objField) Then Me(dtIVA_011.Ac3_ProvColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Ac3_ProvColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Ac3_ProvColumn.ColumnName)
                Me(dtIVA_011.Ac3_ProvColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Ac3_ProvColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Ac3_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Ac3_ProvColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Ac3_ProvColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Ac3_ProvColumn), objField) Then Me(dtIVA_011.Ac3_ProvColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Ac3_ComuniColumn.
        ''' </summary>
        Public Property Ac3_Comuni As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Ac3_ComuniColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Ac3_ComuniColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Ac3_ComuniColumn), objField) Then Me(dtIVA_011.Ac3_ComuniColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Ac3_ComuniColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Ac3_ComuniColumn.ColumnName)
                Me(dtIVA_011.Ac3_ComuniColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Ac3_ComuniColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Ac3_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Ac3_ComuniColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Ac3_ComuniColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Ac3_ComuniColumn), objField) Then Me(dtIVA_011.Ac3_ComuniColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Med_BeniColumn.
        ''' </summary>
        Public Property Med_Beni As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_BeniColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_BeniColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Med_BeniColumn), objField) Then Me(dtIVA_011.Med_BeniColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Med_BeniColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Med_BeniColumn.ColumnName)
                Me(dtIVA_011.Med_BeniColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Med_BeniColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Med_Beni(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_BeniColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_BeniColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Med_BeniColumn), objField) Then Me(dtIVA_011.Med_BeniColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Med_ImmA10Column.
        ''' </summary>
        Public Property Med_ImmA10 As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ImmA10Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ImmA10Column.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Med_ImmA10Column), objField) Then Me(dtIVA_011.Med_ImmA10Column) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Med_ImmA10Column)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Med_ImmA10Column.ColumnName)
                Me(dtIVA_011.Med_ImmA10Column) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Med_ImmA10Column; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Med_ImmA10(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ImmA10Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ImmA10Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Med_ImmA10Column), objField) Then Me(dtIVA_011.Med_ImmA10Column) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Med_ImmAbColumn.
        ''' </summary>
        Public Property Med_ImmAb As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ImmAbColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ImmAbColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Med_ImmAbColumn), objField) Then Me(dtIVA_011.Med_ImmAbColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Med_ImmAbColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Med_ImmAbColumn.ColumnName)
                Me(dtIVA_011.Med_ImmAbColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Med_ImmAbColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Med_ImmAb(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ImmAbColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ImmAbColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Med_ImmAbColumn), objField) Then Me(dtIVA_011.Med_ImmAbColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Med_ImmColumn.
        ''' </summary>
        Public Property Med_Imm As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ImmColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ImmColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Med_ImmColumn), objField) Then Me(dtIVA_011.Med_ImmColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Med_ImmColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Med_ImmColumn.ColumnName)
                Me(dtIVA_011.Med_ImmColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Med_ImmColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Med_Imm(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ImmColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ImmColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Med_ImmColumn), objField) Then Me(dtIVA_011.Med_ImmColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Med_AltreColumn.
        ''' </summary>
        Public Property Med_Altre As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_AltreColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_AltreColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Med_AltreColumn), objField) Then Me(dtIVA_011.Med_AltreColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Med_AltreColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Med_AltreColumn.ColumnName)
                Me(dtIVA_011.Med_AltreColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Med_AltreColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Med_Altre(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_AltreColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_AltreColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Med_AltreColumn), objField) Then Me(dtIVA_011.Med_AltreColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Med_RicaviColumn.
        ''' </summary>
        Public Property Med_Ricavi As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_RicaviColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_RicaviColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Med_RicaviColumn), objField) Then Me(dtIVA_011.Med_RicaviColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Med_RicaviColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Med_RicaviColumn.ColumnName)
                Me(dtIVA_011.Med_RicaviColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Med_RicaviColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Med_Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_RicaviColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_RicaviColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Med_RicaviColumn), objField) Then Me(dtIVA_011.Med_RicaviColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Med_IncRimColumn.
        ''' </summary>
        Public Property Med_IncRim As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_IncRimColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_IncRimColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Med_IncRimColumn), objField) Then Me(dtIVA_011.Med_IncRimColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Med_IncRimColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Med_IncRimColumn.ColumnName)
                Me(dtIVA_011.Med_IncRimColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Med_IncRimColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Med_IncRim(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_IncRimColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_IncRimColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Med_IncRimColumn), objField) Then Me(dtIVA_011.Med_IncRimColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Med_ProvColumn.
        ''' </summary>
        Public Property Med_Prov As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ProvColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ProvColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Med_ProvColumn), objField) Then Me(dtIVA_011.Med_ProvColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Med_ProvColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Med_ProvColumn.ColumnName)
                Me(dtIVA_011.Med_ProvColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Med_ProvColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Med_Prov(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ProvColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ProvColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Med_ProvColumn), objField) Then Me(dtIVA_011.Med_ProvColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against Med_ComuniColumn.
        ''' </summary>
        Public Property Med_Comuni As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ComuniColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ComuniColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.Med_ComuniColumn), objField) Then Me(dtIVA_011.Med_ComuniColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.Med_ComuniColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.Med_ComuniColumn.ColumnName)
                Me(dtIVA_011.Med_ComuniColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for Med_ComuniColumn; the column is written back on
        ''' read only when it changed.
        ''' </summary>
        Public ReadOnly Property Med_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.Med_ComuniColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.Med_ComuniColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.Med_ComuniColumn), objField) Then Me(dtIVA_011.Med_ComuniColumn) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against S1_c1Column.
        ''' </summary>
        Public Property S1_c1 As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S1_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S1_c1Column.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.S1_c1Column), objField) Then Me(dtIVA_011.S1_c1Column) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.S1_c1Column)
                Me.SetField(Of Long)(objField, value, dtIVA_011.S1_c1Column.ColumnName)
                Me(dtIVA_011.S1_c1Column) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for S1_c1Column; the column is written back on read
        ''' only when it changed.
        ''' </summary>
        Public ReadOnly Property S1_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S1_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S1_c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.S1_c1Column), objField) Then Me(dtIVA_011.S1_c1Column) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against S2_c1Column.
        ''' </summary>
        Public Property S2_c1 As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S2_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S2_c1Column.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.S2_c1Column), objField) Then Me(dtIVA_011.S2_c1Column) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.S2_c1Column)
                Me.SetField(Of Long)(objField, value, dtIVA_011.S2_c1Column.ColumnName)
                Me(dtIVA_011.S2_c1Column) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for S2_c1Column; the column is written back on read
        ''' only when it changed.
        ''' </summary>
        Public ReadOnly Property S2_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S2_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S2_c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.S2_c1Column), objField) Then Me(dtIVA_011.S2_c1Column) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against S3_c1Column.
        ''' </summary>
        Public Property S3_c1 As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S3_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S3_c1Column.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.S3_c1Column), objField) Then Me(dtIVA_011.S3_c1Column) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.S3_c1Column)
                Me.SetField(Of Long)(objField, value, dtIVA_011.S3_c1Column.ColumnName)
                Me(dtIVA_011.S3_c1Column) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for S3_c1Column; the column is written back on read
        ''' only when it changed.
        ''' </summary>
        Public ReadOnly Property S3_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S3_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S3_c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.S3_c1Column), objField) Then Me(dtIVA_011.S3_c1Column) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against S4_c1Column.
        ''' </summary>
        Public Property S4_c1 As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S4_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S4_c1Column.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.S4_c1Column), objField) Then Me(dtIVA_011.S4_c1Column) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.S4_c1Column)
                Me.SetField(Of Long)(objField, value, dtIVA_011.S4_c1Column.ColumnName)
                Me(dtIVA_011.S4_c1Column) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for S4_c1Column; the column is written back on read
        ''' only when it changed.
        ''' </summary>
        Public ReadOnly Property S4_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S4_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S4_c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.S4_c1Column), objField) Then Me(dtIVA_011.S4_c1Column) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against S5_c1Column.
        ''' </summary>
        Public Property S5_c1 As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S5_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S5_c1Column.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.S5_c1Column), objField) Then Me(dtIVA_011.S5_c1Column) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.S5_c1Column)
                Me.SetField(Of Long)(objField, value, dtIVA_011.S5_c1Column.ColumnName)
                Me(dtIVA_011.S5_c1Column) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for S5_c1Column; the column is written back on read
        ''' only when it changed.
        ''' </summary>
        Public ReadOnly Property S5_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S5_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S5_c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.S5_c1Column), objField) Then Me(dtIVA_011.S5_c1Column) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against S6_c1Column.
        ''' </summary>
        Public Property S6_c1 As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S6_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S6_c1Column.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.S6_c1Column), objField) Then Me(dtIVA_011.S6_c1Column) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.S6_c1Column)
                Me.SetField(Of Long)(objField, value, dtIVA_011.S6_c1Column.ColumnName)
                Me(dtIVA_011.S6_c1Column) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for S6_c1Column; the column is written back on read
        ''' only when it changed.
        ''' </summary>
        Public ReadOnly Property S6_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S6_c1Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S6_c1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.S6_c1Column), objField) Then Me(dtIVA_011.S6_c1Column) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against S7_c2Column.
        ''' </summary>
        Public Property S7_c2 As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S7_c2Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S7_c2Column.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.S7_c2Column), objField) Then Me(dtIVA_011.S7_c2Column) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.S7_c2Column)
                Me.SetField(Of Long)(objField, value, dtIVA_011.S7_c2Column.ColumnName)
                Me(dtIVA_011.S7_c2Column) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for S7_c2Column; the column is written back on read
        ''' only when it changed.
        ''' </summary>
        Public ReadOnly Property S7_c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S7_c2Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S7_c2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.S7_c2Column), objField) Then Me(dtIVA_011.S7_c2Column) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against S7_c3Column.
        ''' </summary>
        Public Property S7_c3 As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S7_c3Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S7_c3Column.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.S7_c3Column), objField) Then Me(dtIVA_011.S7_c3Column) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.S7_c3Column)
                Me.SetField(Of Long)(objField, value, dtIVA_011.S7_c3Column.ColumnName)
                Me(dtIVA_011.S7_c3Column) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for S7_c3Column; the column is written back on read
        ''' only when it changed.
        ''' </summary>
        Public ReadOnly Property S7_c3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.S7_c3Column)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.S7_c3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.S7_c3Column), objField) Then Me(dtIVA_011.S7_c3Column) = objField
                Return lngRet
            End Get
        End Property
        
        ''' <summary>
        ''' Same read, write-back and set order as Ac3_Ricavi, against RicPresIPerPrecColumn.
        ''' </summary>
        Public Property RicPresIPerPrec As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.RicPresIPerPrecColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.RicPresIPerPrecColumn.ColumnName, False)
                If Not Object.Equals(Me(dtIVA_011.RicPresIPerPrecColumn), objField) Then Me(dtIVA_011.RicPresIPerPrecColumn) = objField
                Return lngRet
            End Get
            Set
                Dim objField As Object
                objField = Me(dtIVA_011.RicPresIPerPrecColumn)
                Me.SetField(Of Long)(objField, value, dtIVA_011.RicPresIPerPrecColumn.ColumnName)
                Me(dtIVA_011.RicPresIPerPrecColumn) = objField
            End Set
        End Property
        
        ''' <summary>
        ''' Overload passing bolNegative through for RicPresIPerPrecColumn; the column is written
        ''' back on read only when it changed.
        ''' </summary>
        Public ReadOnly Property RicPresIPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Dim objField As Object
                Dim lngRet As Long
                objField = Me(dtIVA_011.RicPresIPerPrecColumn)
                lngRet = Me.GetFieldlong(Of Object)(objField, dtIVA_011.RicPresIPerPrecColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dtIVA_011.RicPresIPerPrecColumn), objField) Then Me(dtIVA_011.RicPresIPerPrecColumn) = objField
                Return lngRet
            End Get
        End Property
        
    End Class
    
End Class
