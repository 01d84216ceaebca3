Option Strict Off
Option Explicit On

Partial Public Class ds740_450
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_450Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property N_IIAcc_CS() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.N_IIAcc_CSColumn), Me.dt740_450.N_IIAcc_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_450.N_IIAcc_CSColumn), value, Me.dt740_450.N_IIAcc_CSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N_IIAcc_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.N_IIAcc_CSColumn), Me.dt740_450.N_IIAcc_CSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_CreIRESDaRX_LM() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.X_CreIRESDaRX_LMColumn), Me.dt740_450.X_CreIRESDaRX_LMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_CreIRESDaRX_LMColumn), value, Me.dt740_450.X_CreIRESDaRX_LMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_CreIRESDaRX_LM(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.X_CreIRESDaRX_LMColumn), Me.dt740_450.X_CreIRESDaRX_LMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_CalcCredIRES_LM() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_450.X_CalcCredIRES_LMColumn), Me.dt740_450.X_CalcCredIRES_LMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_CalcCredIRES_LM della tabella 740_450", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_450.X_CalcCredIRES_LMColumn), value, Me.dt740_450.X_CalcCredIRES_LMColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property X_CreDimAcc_LM() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.X_CreDimAcc_LMColumn), Me.dt740_450.X_CreDimAcc_LMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_CreDimAcc_LMColumn), value, Me.dt740_450.X_CreDimAcc_LMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_CreDimAcc_LM(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.X_CreDimAcc_LMColumn), Me.dt740_450.X_CreDimAcc_LMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_CalcAccContrMin() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_450.X_CalcAccContrMinColumn), Me.dt740_450.X_CalcAccContrMinColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_CalcAccContrMin della tabella 740_450", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_450.X_CalcAccContrMinColumn), value, Me.dt740_450.X_CalcAccContrMinColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property X_Ridetermina_LM_I() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_450.X_Ridetermina_LM_IColumn), Me.dt740_450.X_Ridetermina_LM_IColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_Ridetermina_LM_IColumn), value, Me.dt740_450.X_Ridetermina_LM_IColumn.ColumnName)
            End Set
        End Property

        Public Property X_Ridetermina_LM() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_450.X_Ridetermina_LMColumn), Me.dt740_450.X_Ridetermina_LMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_Ridetermina_LMColumn), value, Me.dt740_450.X_Ridetermina_LMColumn.ColumnName)
            End Set
        End Property

        Public Property X_AccContrMin() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.X_AccContrMinColumn), Me.dt740_450.X_AccContrMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_AccContrMinColumn), value, Me.dt740_450.X_AccContrMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_AccContrMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.X_AccContrMinColumn), Me.dt740_450.X_AccContrMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_AccTot() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_AccTotColumn), Me.dt740_450.X_AccTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_AccTotColumn), value, Me.dt740_450.X_AccTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_AccTotColumn), Me.dt740_450.X_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IAccColumn), Me.dt740_450.X_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IAccColumn), value, Me.dt740_450.X_IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IAccColumn), Me.dt740_450.X_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IAccDaVers() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IAccDaVersColumn), Me.dt740_450.X_IAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IAccDaVersColumn), value, Me.dt740_450.X_IAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IAccDaVersColumn), Me.dt740_450.X_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IAccDaVers_Vers() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_450.X_IAccDaVers_VersColumn), Me.dt740_450.X_IAccDaVers_VersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IAccDaVers_VersColumn), value, Me.dt740_450.X_IAccDaVers_VersColumn.ColumnName)
            End Set
        End Property

        Public Property X_IIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IIAccColumn), Me.dt740_450.X_IIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IIAccColumn), value, Me.dt740_450.X_IIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IIAccColumn), Me.dt740_450.X_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IIAccDaVers() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IIAccDaVersColumn), Me.dt740_450.X_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IIAccDaVersColumn), value, Me.dt740_450.X_IIAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IIAccDaVersColumn), Me.dt740_450.X_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_AccRid_LM() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_AccRid_LMColumn), Me.dt740_450.X_AccRid_LMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_AccRid_LMColumn), value, Me.dt740_450.X_AccRid_LMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_AccRid_LM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_AccRid_LMColumn), Me.dt740_450.X_AccRid_LMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IAccDovRid_LM() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IAccDovRid_LMColumn), Me.dt740_450.X_IAccDovRid_LMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IAccDovRid_LMColumn), value, Me.dt740_450.X_IAccDovRid_LMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAccDovRid_LM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IAccDovRid_LMColumn), Me.dt740_450.X_IAccDovRid_LMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IIAccDovRid_LM() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IIAccDovRid_LMColumn), Me.dt740_450.X_IIAccDovRid_LMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IIAccDovRid_LMColumn), value, Me.dt740_450.X_IIAccDovRid_LMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAccDovRid_LM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IIAccDovRid_LMColumn), Me.dt740_450.X_IIAccDovRid_LMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IAccDaVersRid_LM() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IAccDaVersRid_LMColumn), Me.dt740_450.X_IAccDaVersRid_LMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IAccDaVersRid_LMColumn), value, Me.dt740_450.X_IAccDaVersRid_LMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAccDaVersRid_LM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IAccDaVersRid_LMColumn), Me.dt740_450.X_IAccDaVersRid_LMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IIAccDaVersRid_LM() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IIAccDaVersRid_LMColumn), Me.dt740_450.X_IIAccDaVersRid_LMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IIAccDaVersRid_LMColumn), value, Me.dt740_450.X_IIAccDaVersRid_LMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAccDaVersRid_LM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IIAccDaVersRid_LMColumn), Me.dt740_450.X_IIAccDaVersRid_LMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IrpCre_LM() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IrpCre_LMColumn), Me.dt740_450.X_IrpCre_LMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_450.X_IrpCre_LMColumn), value, Me.dt740_450.X_IrpCre_LMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IrpCre_LM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_450.X_IrpCre_LMColumn), Me.dt740_450.X_IrpCre_LMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_CreIRESDaRX() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.Q_CreIRESDaRXColumn), Me.dt740_450.Q_CreIRESDaRXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_450.Q_CreIRESDaRXColumn), value, Me.dt740_450.Q_CreIRESDaRXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_CreIRESDaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.Q_CreIRESDaRXColumn), Me.dt740_450.Q_CreIRESDaRXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_CalcCredIRES() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_450.Q_CalcCredIRESColumn), Me.dt740_450.Q_CalcCredIRESColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q_CalcCredIRES della tabella 740_450", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_450.Q_CalcCredIRESColumn), value, Me.dt740_450.Q_CalcCredIRESColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Q_CreDimAcc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.Q_CreDimAccColumn), Me.dt740_450.Q_CreDimAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_450.Q_CreDimAccColumn), value, Me.dt740_450.Q_CreDimAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_450.Q_CreDimAccColumn), Me.dt740_450.Q_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
