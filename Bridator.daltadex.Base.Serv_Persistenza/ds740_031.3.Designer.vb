Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_031
    Inherits DataSetBase
 
    Partial Public Class _740_031Row
        Inherits DataRowBase
 
        Public Property EC8_EccPreg() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_EccPregColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC8_EccPregColumn), oField) Then Me(Me.dt740_031.EC8_EccPregColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC8_EccPregColumn)
                Me.SetField(oField, value, Me.dt740_031.EC8_EccPregColumn.ColumnName)
                Me(Me.dt740_031.EC8_EccPregColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC8_EccPreg(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_EccPregColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC8_EccPregColumn), oField) Then Me(Me.dt740_031.EC8_EccPregColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC8_Dec() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_DecColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC8_DecColumn), oField) Then Me(Me.dt740_031.EC8_DecColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC8_DecColumn)
                Me.SetField(oField, value, Me.dt740_031.EC8_DecColumn.ColumnName)
                Me(Me.dt740_031.EC8_DecColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC8_Dec(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_DecColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC8_DecColumn), oField) Then Me(Me.dt740_031.EC8_DecColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC8_ValCiv() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_ValCivColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_ValCivColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC8_ValCivColumn), oField) Then Me(Me.dt740_031.EC8_ValCivColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC8_ValCivColumn)
                Me.SetField(oField, value, Me.dt740_031.EC8_ValCivColumn.ColumnName)
                Me(Me.dt740_031.EC8_ValCivColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC8_ValCiv(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_ValCivColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_ValCivColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC8_ValCivColumn), oField) Then Me(Me.dt740_031.EC8_ValCivColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC8_ValFis() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_ValFisColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_ValFisColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC8_ValFisColumn), oField) Then Me(Me.dt740_031.EC8_ValFisColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC8_ValFisColumn)
                Me.SetField(oField, value, Me.dt740_031.EC8_ValFisColumn.ColumnName)
                Me(Me.dt740_031.EC8_ValFisColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC8_ValFis(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_ValFisColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_ValFisColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC8_ValFisColumn), oField) Then Me(Me.dt740_031.EC8_ValFisColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC8_EccResidua() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_EccResiduaColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_EccResiduaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC8_EccResiduaColumn), oField) Then Me(Me.dt740_031.EC8_EccResiduaColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC8_EccResiduaColumn)
                Me.SetField(oField, value, Me.dt740_031.EC8_EccResiduaColumn.ColumnName)
                Me(Me.dt740_031.EC8_EccResiduaColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC8_EccResidua(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC8_EccResiduaColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC8_EccResiduaColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC8_EccResiduaColumn), oField) Then Me(Me.dt740_031.EC8_EccResiduaColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC9_EccPreg() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_EccPregColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC9_EccPregColumn), oField) Then Me(Me.dt740_031.EC9_EccPregColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC9_EccPregColumn)
                Me.SetField(oField, value, Me.dt740_031.EC9_EccPregColumn.ColumnName)
                Me(Me.dt740_031.EC9_EccPregColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC9_EccPreg(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_EccPregColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC9_EccPregColumn), oField) Then Me(Me.dt740_031.EC9_EccPregColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC9_Dec() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_DecColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC9_DecColumn), oField) Then Me(Me.dt740_031.EC9_DecColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC9_DecColumn)
                Me.SetField(oField, value, Me.dt740_031.EC9_DecColumn.ColumnName)
                Me(Me.dt740_031.EC9_DecColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC9_Dec(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_DecColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC9_DecColumn), oField) Then Me(Me.dt740_031.EC9_DecColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC9_ValCiv() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_ValCivColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_ValCivColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC9_ValCivColumn), oField) Then Me(Me.dt740_031.EC9_ValCivColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC9_ValCivColumn)
                Me.SetField(oField, value, Me.dt740_031.EC9_ValCivColumn.ColumnName)
                Me(Me.dt740_031.EC9_ValCivColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC9_ValCiv(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_ValCivColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_ValCivColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC9_ValCivColumn), oField) Then Me(Me.dt740_031.EC9_ValCivColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC9_ValFis() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_ValFisColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_ValFisColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC9_ValFisColumn), oField) Then Me(Me.dt740_031.EC9_ValFisColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC9_ValFisColumn)
                Me.SetField(oField, value, Me.dt740_031.EC9_ValFisColumn.ColumnName)
                Me(Me.dt740_031.EC9_ValFisColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC9_ValFis(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_ValFisColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_ValFisColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC9_ValFisColumn), oField) Then Me(Me.dt740_031.EC9_ValFisColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC9_EccResidua() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_EccResiduaColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_EccResiduaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC9_EccResiduaColumn), oField) Then Me(Me.dt740_031.EC9_EccResiduaColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC9_EccResiduaColumn)
                Me.SetField(oField, value, Me.dt740_031.EC9_EccResiduaColumn.ColumnName)
                Me(Me.dt740_031.EC9_EccResiduaColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC9_EccResidua(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC9_EccResiduaColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC9_EccResiduaColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC9_EccResiduaColumn), oField) Then Me(Me.dt740_031.EC9_EccResiduaColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC10_EccPreg() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_EccPregColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC10_EccPregColumn), oField) Then Me(Me.dt740_031.EC10_EccPregColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC10_EccPregColumn)
                Me.SetField(oField, value, Me.dt740_031.EC10_EccPregColumn.ColumnName)
                Me(Me.dt740_031.EC10_EccPregColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC10_EccPreg(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_EccPregColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC10_EccPregColumn), oField) Then Me(Me.dt740_031.EC10_EccPregColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC10_Dec() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_DecColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC10_DecColumn), oField) Then Me(Me.dt740_031.EC10_DecColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC10_DecColumn)
                Me.SetField(oField, value, Me.dt740_031.EC10_DecColumn.ColumnName)
                Me(Me.dt740_031.EC10_DecColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC10_Dec(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_DecColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC10_DecColumn), oField) Then Me(Me.dt740_031.EC10_DecColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC10_ValCiv() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_ValCivColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_ValCivColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC10_ValCivColumn), oField) Then Me(Me.dt740_031.EC10_ValCivColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC10_ValCivColumn)
                Me.SetField(oField, value, Me.dt740_031.EC10_ValCivColumn.ColumnName)
                Me(Me.dt740_031.EC10_ValCivColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC10_ValCiv(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_ValCivColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_ValCivColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC10_ValCivColumn), oField) Then Me(Me.dt740_031.EC10_ValCivColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC10_ValFis() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_ValFisColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_ValFisColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC10_ValFisColumn), oField) Then Me(Me.dt740_031.EC10_ValFisColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC10_ValFisColumn)
                Me.SetField(oField, value, Me.dt740_031.EC10_ValFisColumn.ColumnName)
                Me(Me.dt740_031.EC10_ValFisColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC10_ValFis(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_ValFisColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_ValFisColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC10_ValFisColumn), oField) Then Me(Me.dt740_031.EC10_ValFisColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC10_EccResidua() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_EccResiduaColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_EccResiduaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC10_EccResiduaColumn), oField) Then Me(Me.dt740_031.EC10_EccResiduaColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC10_EccResiduaColumn)
                Me.SetField(oField, value, Me.dt740_031.EC10_EccResiduaColumn.ColumnName)
                Me(Me.dt740_031.EC10_EccResiduaColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC10_EccResidua(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC10_EccResiduaColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC10_EccResiduaColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC10_EccResiduaColumn), oField) Then Me(Me.dt740_031.EC10_EccResiduaColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC11_EccPreg() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_EccPregColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC11_EccPregColumn), oField) Then Me(Me.dt740_031.EC11_EccPregColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC11_EccPregColumn)
                Me.SetField(oField, value, Me.dt740_031.EC11_EccPregColumn.ColumnName)
                Me(Me.dt740_031.EC11_EccPregColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC11_EccPreg(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_EccPregColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC11_EccPregColumn), oField) Then Me(Me.dt740_031.EC11_EccPregColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC11_Dec() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_DecColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC11_DecColumn), oField) Then Me(Me.dt740_031.EC11_DecColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC11_DecColumn)
                Me.SetField(oField, value, Me.dt740_031.EC11_DecColumn.ColumnName)
                Me(Me.dt740_031.EC11_DecColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC11_Dec(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_DecColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC11_DecColumn), oField) Then Me(Me.dt740_031.EC11_DecColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC11_ValCiv() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_ValCivColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_ValCivColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC11_ValCivColumn), oField) Then Me(Me.dt740_031.EC11_ValCivColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC11_ValCivColumn)
                Me.SetField(oField, value, Me.dt740_031.EC11_ValCivColumn.ColumnName)
                Me(Me.dt740_031.EC11_ValCivColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC11_ValCiv(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_ValCivColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_ValCivColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC11_ValCivColumn), oField) Then Me(Me.dt740_031.EC11_ValCivColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC11_ValFis() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_ValFisColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_ValFisColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC11_ValFisColumn), oField) Then Me(Me.dt740_031.EC11_ValFisColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC11_ValFisColumn)
                Me.SetField(oField, value, Me.dt740_031.EC11_ValFisColumn.ColumnName)
                Me(Me.dt740_031.EC11_ValFisColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC11_ValFis(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_ValFisColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_ValFisColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC11_ValFisColumn), oField) Then Me(Me.dt740_031.EC11_ValFisColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC11_EccResidua() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_EccResiduaColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_EccResiduaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC11_EccResiduaColumn), oField) Then Me(Me.dt740_031.EC11_EccResiduaColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC11_EccResiduaColumn)
                Me.SetField(oField, value, Me.dt740_031.EC11_EccResiduaColumn.ColumnName)
                Me(Me.dt740_031.EC11_EccResiduaColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC11_EccResidua(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC11_EccResiduaColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC11_EccResiduaColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC11_EccResiduaColumn), oField) Then Me(Me.dt740_031.EC11_EccResiduaColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC12_EccPreg() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC12_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC12_EccPregColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC12_EccPregColumn), oField) Then Me(Me.dt740_031.EC12_EccPregColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC12_EccPregColumn)
                Me.SetField(oField, value, Me.dt740_031.EC12_EccPregColumn.ColumnName)
                Me(Me.dt740_031.EC12_EccPregColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC12_EccPreg(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC12_EccPregColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC12_EccPregColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC12_EccPregColumn), oField) Then Me(Me.dt740_031.EC12_EccPregColumn) = oField

                Return lngValue
            End Get
        End Property
 
        Public Property EC12_Dec() As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC12_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC12_DecColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_031.EC12_DecColumn), oField) Then Me(Me.dt740_031.EC12_DecColumn) = oField

                Return lngValue
            End Get
            Set(value As Long)
                Dim oField As Object = Me(Me.dt740_031.EC12_DecColumn)
                Me.SetField(oField, value, Me.dt740_031.EC12_DecColumn.ColumnName)
                Me(Me.dt740_031.EC12_DecColumn) = oField
            End Set
        End Property
 
		Public ReadOnly Property EC12_Dec(bolNegative As Boolean) As Long
            Get 
                Dim oField As Object = Me(Me.dt740_031.EC12_DecColumn)
                Dim lngValue As Long = Me.GetFieldlong(oField, Me.dt740_031.EC12_DecColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(Me.dt740_031.EC12_DecColumn), oField) Then Me(Me.dt740_031.EC12_DecColumn) = oField

                Return lngValue
            End Get
        End Property
 
    End Class
 
End Class
