Partial Public Class ds740_020
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_020Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property R14_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_Ese463Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R14_Ese463Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R14_RedLav721() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_RedLav721Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R14_RedLav721Column.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_RedLav721Column
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R14_RedLav721Column.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R14_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_RedLav721Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R14_RedLav721Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R14_Bonus723() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_Bonus723Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R14_Bonus723Column.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_Bonus723Column
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R14_Bonus723Column.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R14_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_Bonus723Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R14_Bonus723Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R14_GGBonus726() As Short
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_GGBonus726Column
                objRetVal = Me(dcCol)
                Dim srtRetVal As Short = MyBase.GetFieldShort(objRetVal, dt740_020.R14_GGBonus726Column.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return srtRetVal
            End Get
            Set(ByVal Value As Short)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_GGBonus726Column
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R14_GGBonus726Column.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public Property R14_DaCU() As String
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_DaCUColumn
                objRetVal = Me(dcCol)
                Dim strRetVal As String = MyBase.GetFieldString(objRetVal, dt740_020.R14_DaCUColumn.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return strRetVal
            End Get
            Set(ByVal Value As String)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R14_DaCUColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R14_DaCUColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public Property R15_CodPen() As Short
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_CodPenColumn
                objRetVal = Me(dcCol)
                Dim srtRetVal As Short = MyBase.GetFieldShort(objRetVal, dt740_020.R15_CodPenColumn.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return srtRetVal
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1|2|3|4|7|8|9".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R15_CodPen della tabella 740_020", Value.ToString))
                Else
                    Dim objVal As Object
                    Dim dcCol As DataColumn = dt740_020.R15_CodPenColumn
                    objVal = Me(dcCol)
                    SetField(objVal, Value, dt740_020.R15_CodPenColumn.ColumnName)
                    Me(dcCol) = objVal
                End If
            End Set

        End Property
        Public Property R15_TfrAssente() As Short
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_TfrAssenteColumn
                objRetVal = Me(dcCol)
                Dim srtRetVal As Short = MyBase.GetFieldShort(objRetVal, dt740_020.R15_TfrAssenteColumn.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return srtRetVal
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1|2".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R15_TfrAssente della tabella 740_020", Value.ToString))
                Else
                    Dim objVal As Object
                    Dim dcCol As DataColumn = dt740_020.R15_TfrAssenteColumn
                    objVal = Me(dcCol)
                    SetField(objVal, Value, dt740_020.R15_TfrAssenteColumn.ColumnName)
                    Me(dcCol) = objVal
                End If
            End Set

        End Property
        Public Property R15_AzzGG() As String
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AzzGGColumn
                objRetVal = Me(dcCol)
                Dim strRetVal As String = MyBase.GetFieldString(objRetVal, dt740_020.R15_AzzGGColumn.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return strRetVal
            End Get
            Set(ByVal Value As String)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AzzGGColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_AzzGGColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public Property R15_GGTot() As Short
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_GGTotColumn
                objRetVal = Me(dcCol)
                Dim srtRetVal As Short = MyBase.GetFieldShort(objRetVal, dt740_020.R15_GGTotColumn.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return srtRetVal
            End Get
            Set(ByVal Value As Short)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_GGTotColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_GGTotColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public Property R15_Redd() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_ReddColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_ReddColumn.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_ReddColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_ReddColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_ReddColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_ReddColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_ReddEsteri() As Short
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_ReddEsteriColumn
                objRetVal = Me(dcCol)
                Dim srtRetVal As Short = MyBase.GetFieldShort(objRetVal, dt740_020.R15_ReddEsteriColumn.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return srtRetVal
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1|2|3|5|6".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R15_ReddEsteri della tabella 740_020", Value.ToString))
                Else
                    Dim objVal As Object
                    Dim dcCol As DataColumn = dt740_020.R15_ReddEsteriColumn
                    objVal = Me(dcCol)
                    SetField(objVal, Value, dt740_020.R15_ReddEsteriColumn.ColumnName)
                    Me(dcCol) = objVal
                End If
            End Set

        End Property
        Public Property R15_Riten() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_RitenColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_RitenColumn.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_RitenColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_RitenColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_RitenColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_RitenColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_RITA() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_RITAColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_RITAColumn.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_RITAColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_RITAColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_RITAColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_RITAColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_AddReg() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AddRegColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_AddRegColumn.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AddRegColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_AddRegColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AddRegColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_AddRegColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_Acc() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AccColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_AccColumn.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AccColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_AccColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AccColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_AccColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_SaldoAddCom() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_SaldoAddComColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_SaldoAddComColumn.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_SaldoAddComColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_SaldoAddComColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_SaldoAddComColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_SaldoAddComColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_AccCor() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AccCorColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_AccCorColumn.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AccCorColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_AccCorColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_AccCorColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_AccCorColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_CodTra390() As Short
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_CodTra390Column
                objRetVal = Me(dcCol)
                Dim srtRetVal As Short = MyBase.GetFieldShort(objRetVal, dt740_020.R15_CodTra390Column.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return srtRetVal
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1|2".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R15_CodTra390 della tabella 740_020", Value.ToString))
                Else
                    Dim objVal As Object
                    Dim dcCol As DataColumn = dt740_020.R15_CodTra390Column
                    objVal = Me(dcCol)
                    SetField(objVal, Value, dt740_020.R15_CodTra390Column.ColumnName)
                    Me(dcCol) = objVal
                End If
            End Set

        End Property
        Public Property R15_Tra391() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_Tra391Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_Tra391Column.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_Tra391Column
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_Tra391Column.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_Tra391Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_Tra391Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_QuoReddEse() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_QuoReddEseColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_QuoReddEseColumn.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_QuoReddEseColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_QuoReddEseColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_QuoReddEseColumn
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_QuoReddEseColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_Ese463() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_Ese463Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_Ese463Column.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_Ese463Column
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_Ese463Column.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_Ese463Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_Ese463Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_RedLav721() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_RedLav721Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_RedLav721Column.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_RedLav721Column
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_RedLav721Column.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_RedLav721Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_RedLav721Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_Bonus723() As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_Bonus723Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_Bonus723Column.ColumnName, False)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
            Set(ByVal Value As Long)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_Bonus723Column
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_Bonus723Column.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public ReadOnly Property R15_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_Bonus723Column
                objRetVal = Me(dcCol)
                Dim lngRetVal As Long = MyBase.GetFieldlong(objRetVal, dt740_020.R15_Bonus723Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return lngRetVal
            End Get
        End Property
        Public Property R15_GGBonus726() As Short
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_GGBonus726Column
                objRetVal = Me(dcCol)
                Dim srtRetVal As Short = MyBase.GetFieldShort(objRetVal, dt740_020.R15_GGBonus726Column.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return srtRetVal
            End Get
            Set(ByVal Value As Short)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_GGBonus726Column
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_GGBonus726Column.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public Property R15_DaCU() As String
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_DaCUColumn
                objRetVal = Me(dcCol)
                Dim strRetVal As String = MyBase.GetFieldString(objRetVal, dt740_020.R15_DaCUColumn.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return strRetVal
            End Get
            Set(ByVal Value As String)
                Dim objVal As Object
                Dim dcCol As DataColumn = dt740_020.R15_DaCUColumn
                objVal = Me(dcCol)
                SetField(objVal, Value, dt740_020.R15_DaCUColumn.ColumnName)
                Me(dcCol) = objVal
            End Set

        End Property
        Public Property R16_CodPen() As Short
            Get
                Dim objRetVal As Object
                Dim dcCol As DataColumn = dt740_020.R16_CodPenColumn
                objRetVal = Me(dcCol)
                Dim srtRetVal As Short = MyBase.GetFieldShort(objRetVal, dt740_020.R16_CodPenColumn.ColumnName)
                If Not Object.Equals(Me(dcCol), objRetVal) Then Me(dcCol) = objRetVal
                Return srtRetVal
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1|2|3|4|7|8|9".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R16_CodPen della tabella 740_020", Value.ToString))
                Else
                    Dim objVal As Object
                    Dim dcCol As DataColumn = dt740_020.R16_CodPenColumn
                    objVal = Me(dcCol)
                    SetField(objVal, Value, dt740_020.R16_CodPenColumn.ColumnName)
                    Me(dcCol) = objVal
                End If
            End Set

        End Property
    End Class

End Class
