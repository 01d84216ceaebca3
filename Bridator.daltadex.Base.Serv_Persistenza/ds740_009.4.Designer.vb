Option Strict Off
Option Explicit On

Partial Public Class ds740_009
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represent strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_009Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase



        Public Property P4Diff_2() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Diff_2Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Diff_2Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Diff_2Column), ColumnObj) Then Me(Me.dt740_009.P4Diff_2Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Diff_2Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Diff_2Column.ColumnName)
                Me(Me.dt740_009.P4Diff_2Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Diff_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Diff_2Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Diff_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Diff_2Column), ColumnObj) Then Me(Me.dt740_009.P4Diff_2Column) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P4Spe_2() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Spe_2Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Spe_2Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Spe_2Column), ColumnObj) Then Me(Me.dt740_009.P4Spe_2Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Spe_2Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Spe_2Column.ColumnName)
                Me(Me.dt740_009.P4Spe_2Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Spe_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Spe_2Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Spe_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Spe_2Column), ColumnObj) Then Me(Me.dt740_009.P4Spe_2Column) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P4Rata_3() As Short
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Rata_3Column)
                Dim ShortVal As Short = MyBase.GetFieldShort(ColumnObj, Me.dt740_009.P4Rata_3Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Rata_3Column), ColumnObj) Then Me(Me.dt740_009.P4Rata_3Column) = ColumnObj
                Return ShortVal
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P4Rata_3 della tabella 740_009", value.ToString))
                Else
                    Dim ColumnObj = Me(Me.dt740_009.P4Rata_3Column)
                    MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Rata_3Column.ColumnName)
                    Me(Me.dt740_009.P4Rata_3Column) = ColumnObj
                End If
            End Set
        End Property


        Public Property P4Rim_3() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Rim_3Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Rim_3Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Rim_3Column), ColumnObj) Then Me(Me.dt740_009.P4Rim_3Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Rim_3Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Rim_3Column.ColumnName)
                Me(Me.dt740_009.P4Rim_3Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Rim_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Rim_3Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Rim_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Rim_3Column), ColumnObj) Then Me(Me.dt740_009.P4Rim_3Column) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P4Dic_3() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Dic_3Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Dic_3Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Dic_3Column), ColumnObj) Then Me(Me.dt740_009.P4Dic_3Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Dic_3Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Dic_3Column.ColumnName)
                Me(Me.dt740_009.P4Dic_3Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Dic_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Dic_3Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Dic_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Dic_3Column), ColumnObj) Then Me(Me.dt740_009.P4Dic_3Column) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P4Ali_3() As Decimal
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Ali_3Column)
                Dim DecimalVal As Decimal = MyBase.GetFieldDec(ColumnObj, Me.dt740_009.P4Ali_3Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Ali_3Column), ColumnObj) Then Me(Me.dt740_009.P4Ali_3Column) = ColumnObj
                Return DecimalVal
            End Get
            Set(ByVal value As Decimal)
                Dim ColumnObj = Me(Me.dt740_009.P4Ali_3Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Ali_3Column.ColumnName)
                Me(Me.dt740_009.P4Ali_3Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Ali_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Ali_3Column)
                Dim DecimalVal As Decimal = MyBase.GetFieldDec(ColumnObj, Me.dt740_009.P4Ali_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Ali_3Column), ColumnObj) Then Me(Me.dt740_009.P4Ali_3Column) = ColumnObj
                Return DecimalVal
            End Get
        End Property


        Public Property P4DiffFlag_3() As Short
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4DiffFlag_3Column)
                Dim ShortVal As Short = MyBase.GetFieldShort(ColumnObj, Me.dt740_009.P4DiffFlag_3Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4DiffFlag_3Column), ColumnObj) Then Me(Me.dt740_009.P4DiffFlag_3Column) = ColumnObj
                Return ShortVal
            End Get
            Set(ByVal value As Short)
                Dim ColumnObj = Me(Me.dt740_009.P4DiffFlag_3Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4DiffFlag_3Column.ColumnName)
                Me(Me.dt740_009.P4DiffFlag_3Column) = ColumnObj
            End Set
        End Property


        Public Property P4Diff_3() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Diff_3Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Diff_3Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Diff_3Column), ColumnObj) Then Me(Me.dt740_009.P4Diff_3Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Diff_3Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Diff_3Column.ColumnName)
                Me(Me.dt740_009.P4Diff_3Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Diff_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Diff_3Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Diff_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Diff_3Column), ColumnObj) Then Me(Me.dt740_009.P4Diff_3Column) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P4Spe_3() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Spe_3Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Spe_3Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Spe_3Column), ColumnObj) Then Me(Me.dt740_009.P4Spe_3Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Spe_3Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Spe_3Column.ColumnName)
                Me(Me.dt740_009.P4Spe_3Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Spe_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Spe_3Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Spe_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Spe_3Column), ColumnObj) Then Me(Me.dt740_009.P4Spe_3Column) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P4Rata_4() As Short
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Rata_4Column)
                Dim ShortVal As Short = MyBase.GetFieldShort(ColumnObj, Me.dt740_009.P4Rata_4Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Rata_4Column), ColumnObj) Then Me(Me.dt740_009.P4Rata_4Column) = ColumnObj
                Return ShortVal
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P4Rata_4 della tabella 740_009", value.ToString))
                Else
                    Dim ColumnObj = Me(Me.dt740_009.P4Rata_4Column)
                    MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Rata_4Column.ColumnName)
                    Me(Me.dt740_009.P4Rata_4Column) = ColumnObj
                End If
            End Set
        End Property


        Public Property P4Rim_4() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Rim_4Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Rim_4Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Rim_4Column), ColumnObj) Then Me(Me.dt740_009.P4Rim_4Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Rim_4Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Rim_4Column.ColumnName)
                Me(Me.dt740_009.P4Rim_4Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Rim_4(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Rim_4Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Rim_4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Rim_4Column), ColumnObj) Then Me(Me.dt740_009.P4Rim_4Column) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P4Dic_4() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Dic_4Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Dic_4Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Dic_4Column), ColumnObj) Then Me(Me.dt740_009.P4Dic_4Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Dic_4Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Dic_4Column.ColumnName)
                Me(Me.dt740_009.P4Dic_4Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Dic_4(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Dic_4Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Dic_4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Dic_4Column), ColumnObj) Then Me(Me.dt740_009.P4Dic_4Column) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P4Ali_4() As Decimal
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Ali_4Column)
                Dim DecimalVal As Decimal = MyBase.GetFieldDec(ColumnObj, Me.dt740_009.P4Ali_4Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Ali_4Column), ColumnObj) Then Me(Me.dt740_009.P4Ali_4Column) = ColumnObj
                Return DecimalVal
            End Get
            Set(ByVal value As Decimal)
                Dim ColumnObj = Me(Me.dt740_009.P4Ali_4Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Ali_4Column.ColumnName)
                Me(Me.dt740_009.P4Ali_4Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Ali_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Ali_4Column)
                Dim DecimalVal As Decimal = MyBase.GetFieldDec(ColumnObj, Me.dt740_009.P4Ali_4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Ali_4Column), ColumnObj) Then Me(Me.dt740_009.P4Ali_4Column) = ColumnObj
                Return DecimalVal
            End Get
        End Property


        Public Property P4DiffFlag_4() As Short
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4DiffFlag_4Column)
                Dim ShortVal As Short = MyBase.GetFieldShort(ColumnObj, Me.dt740_009.P4DiffFlag_4Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4DiffFlag_4Column), ColumnObj) Then Me(Me.dt740_009.P4DiffFlag_4Column) = ColumnObj
                Return ShortVal
            End Get
            Set(ByVal value As Short)
                Dim ColumnObj = Me(Me.dt740_009.P4DiffFlag_4Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4DiffFlag_4Column.ColumnName)
                Me(Me.dt740_009.P4DiffFlag_4Column) = ColumnObj
            End Set
        End Property


        Public Property P4Diff_4() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Diff_4Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Diff_4Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Diff_4Column), ColumnObj) Then Me(Me.dt740_009.P4Diff_4Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Diff_4Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Diff_4Column.ColumnName)
                Me(Me.dt740_009.P4Diff_4Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Diff_4(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Diff_4Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Diff_4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Diff_4Column), ColumnObj) Then Me(Me.dt740_009.P4Diff_4Column) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P4Spe_4() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Spe_4Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Spe_4Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P4Spe_4Column), ColumnObj) Then Me(Me.dt740_009.P4Spe_4Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P4Spe_4Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P4Spe_4Column.ColumnName)
                Me(Me.dt740_009.P4Spe_4Column) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P4Spe_4(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P4Spe_4Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P4Spe_4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P4Spe_4Column), ColumnObj) Then Me(Me.dt740_009.P4Spe_4Column) = ColumnObj
                Return LongVal
            End Get
        End Property

        Public Property NumIns_P4() As Short
            Get
                Dim ColumnObj = Me(Me.dt740_009.NumIns_P4Column)
                Dim ShortVal As Short = MyBase.GetFieldShort(ColumnObj, Me.dt740_009.NumIns_P4Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.NumIns_P4Column), ColumnObj) Then Me(Me.dt740_009.NumIns_P4Column) = ColumnObj
                Return ShortVal
            End Get
            Set(ByVal value As Short)
                Dim ColumnObj = Me(Me.dt740_009.NumIns_P4Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.NumIns_P4Column.ColumnName)
                Me(Me.dt740_009.NumIns_P4Column) = ColumnObj
            End Set
        End Property


        Public Property P5Rata() As Short
            Get
                Dim ColumnObj = Me(Me.dt740_009.P5RataColumn)
                Dim ShortVal As Short = MyBase.GetFieldShort(ColumnObj, Me.dt740_009.P5RataColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P5RataColumn), ColumnObj) Then Me(Me.dt740_009.P5RataColumn) = ColumnObj
                Return ShortVal
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P5Rata della tabella 740_009", value.ToString))
                Else
                    Dim ColumnObj = Me(Me.dt740_009.P5RataColumn)
                    MyBase.SetField(ColumnObj, value, Me.dt740_009.P5RataColumn.ColumnName)
                    Me(Me.dt740_009.P5RataColumn) = ColumnObj
                End If
            End Set
        End Property


        Public Property P5Dic() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P5DicColumn)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P5DicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P5DicColumn), ColumnObj) Then Me(Me.dt740_009.P5DicColumn) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P5DicColumn)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P5DicColumn.ColumnName)
                Me(Me.dt740_009.P5DicColumn) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P5Dic(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P5DicColumn)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P5DicColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P5DicColumn), ColumnObj) Then Me(Me.dt740_009.P5DicColumn) = ColumnObj
                Return LongVal
            End Get
        End Property


        Public Property P5Spe() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P5SpeColumn)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P5SpeColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P5SpeColumn), ColumnObj) Then Me(Me.dt740_009.P5SpeColumn) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P5SpeColumn)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P5SpeColumn.ColumnName)
                Me(Me.dt740_009.P5SpeColumn) = ColumnObj
            End Set
        End Property


        Public ReadOnly Property P5Spe(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P5SpeColumn)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P5SpeColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P5SpeColumn), ColumnObj) Then Me(Me.dt740_009.P5SpeColumn) = ColumnObj
                Return LongVal
            End Get
        End Property

        Public Property P6Rata() As Short
            Get
                Dim ColumnObj = Me(Me.dt740_009.P6RataColumn)
                Dim ShortVal As Short = MyBase.GetFieldShort(ColumnObj, Me.dt740_009.P6RataColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P6RataColumn), ColumnObj) Then Me(Me.dt740_009.P6RataColumn) = ColumnObj
                Return ShortVal
            End Get
            Set(ByVal value As Short)
                If Not "0|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P6Rata della tabella 740_009", value.ToString))
                Else
                    Dim ColumnObj = Me(Me.dt740_009.P6RataColumn)
                    MyBase.SetField(ColumnObj, value, Me.dt740_009.P6RataColumn.ColumnName)
                    Me(Me.dt740_009.P6RataColumn) = ColumnObj
                End If
            End Set
        End Property

        Public Property P6Dic() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P6DicColumn)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P6DicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P6DicColumn), ColumnObj) Then Me(Me.dt740_009.P6DicColumn) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P6DicColumn)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P6DicColumn.ColumnName)
                Me(Me.dt740_009.P6DicColumn) = ColumnObj
            End Set
        End Property

        Public ReadOnly Property P6Dic(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P6DicColumn)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P6DicColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P6DicColumn), ColumnObj) Then Me(Me.dt740_009.P6DicColumn) = ColumnObj
                Return LongVal
            End Get
        End Property

        Public Property NumIns_RP6() As Short
            Get
                Dim ColumnObj = Me(Me.dt740_009.NumIns_RP6Column)
                Dim ShortVal As Short = MyBase.GetFieldShort(ColumnObj, Me.dt740_009.NumIns_RP6Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.NumIns_RP6Column), ColumnObj) Then Me(Me.dt740_009.NumIns_RP6Column) = ColumnObj
                Return ShortVal
            End Get
            Set(ByVal value As Short)
                Dim ColumnObj = Me(Me.dt740_009.NumIns_RP6Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.NumIns_RP6Column.ColumnName)
                Me(Me.dt740_009.NumIns_RP6Column) = ColumnObj
            End Set
        End Property

        Public Property P6Rata_2() As Short
            Get
                Dim ColumnObj = Me(Me.dt740_009.P6Rata_2Column)
                Dim ShortVal As Short = MyBase.GetFieldShort(ColumnObj, Me.dt740_009.P6Rata_2Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P6Rata_2Column), ColumnObj) Then Me(Me.dt740_009.P6Rata_2Column) = ColumnObj
                Return ShortVal
            End Get
            Set(ByVal value As Short)
                If Not "0|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P6Rata_2 della tabella 740_009", value.ToString))
                Else
                    Dim ColumnObj = Me(Me.dt740_009.P6Rata_2Column)
                    MyBase.SetField(ColumnObj, value, Me.dt740_009.P6Rata_2Column.ColumnName)
                    Me(Me.dt740_009.P6Rata_2Column) = ColumnObj
                End If
            End Set
        End Property

        Public Property P6Dic_2() As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P6Dic_2Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P6Dic_2Column.ColumnName)
                If Not Object.Equals(Me(Me.dt740_009.P6Dic_2Column), ColumnObj) Then Me(Me.dt740_009.P6Dic_2Column) = ColumnObj
                Return LongVal
            End Get
            Set(ByVal value As Long)
                Dim ColumnObj = Me(Me.dt740_009.P6Dic_2Column)
                MyBase.SetField(ColumnObj, value, Me.dt740_009.P6Dic_2Column.ColumnName)
                Me(Me.dt740_009.P6Dic_2Column) = ColumnObj
            End Set
        End Property

        Public ReadOnly Property P6Dic_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColumnObj = Me(Me.dt740_009.P6Dic_2Column)
                Dim LongVal As Long = MyBase.GetFieldlong(ColumnObj, Me.dt740_009.P6Dic_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_009.P6Dic_2Column), ColumnObj) Then Me(Me.dt740_009.P6Dic_2Column) = ColumnObj
                Return LongVal
            End Get
        End Property

    End Class

End Class
