Option Strict Off
Option Explicit On

Partial Public Class ds740_009
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_009Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property P22C() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P22CColumn), Me.dt740_009.P22CColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P22CColumn), value, Me.dt740_009.P22CColumn.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P22C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P22CColumn), Me.dt740_009.P22CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P22C_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P22C_3Column), Me.dt740_009.P22C_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P22C_3Column), value, Me.dt740_009.P22C_3Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P22C_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P22C_3Column), Me.dt740_009.P22C_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumIns_P22() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.NumIns_P22Column), Me.dt740_009.NumIns_P22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.NumIns_P22Column), value, Me.dt740_009.NumIns_P22Column.ColumnName)
            End Set
        End Property

        Public Property P23CalcLav() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P23CalcLavColumn), Me.dt740_009.P23CalcLavColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString)) Then
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P23CalcLav della tabella 740_009", value.ToString))
                   Exit Property
                End If
                Me.SetField(Me(Me.dt740_009.P23CalcLavColumn), value, Me.dt740_009.P23CalcLavColumn.ColumnName)
            End Set
        End Property

        Public Property P23TotContrVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P23TotContrVersColumn), Me.dt740_009.P23TotContrVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P23TotContrVersColumn), value, Me.dt740_009.P23TotContrVersColumn.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P23TotContrVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P23TotContrVersColumn), Me.dt740_009.P23TotContrVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P23CalcContrLav() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P23CalcContrLavColumn), Me.dt740_009.P23CalcContrLavColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P23CalcContrLavColumn), value, Me.dt740_009.P23CalcContrLavColumn.ColumnName)
            End Set
        End Property

        Public Property P23ContrLav() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P23ContrLavColumn), Me.dt740_009.P23ContrLavColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P23ContrLavColumn), value, Me.dt740_009.P23ContrLavColumn.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P23ContrLav(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P23ContrLavColumn), Me.dt740_009.P23ContrLavColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P23RipY() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P23RipYColumn), Me.dt740_009.P23RipYColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P23RipYColumn), value, Me.dt740_009.P23RipYColumn.ColumnName)
            End Set
        End Property

        Public Property P23Dic() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P23DicColumn), Me.dt740_009.P23DicColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P23DicColumn), value, Me.dt740_009.P23DicColumn.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P23Dic(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P23DicColumn), Me.dt740_009.P23DicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P23Spe() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P23SpeColumn), Me.dt740_009.P23SpeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P23SpeColumn), value, Me.dt740_009.P23SpeColumn.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P23Spe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P23SpeColumn), Me.dt740_009.P23SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P24Column), Me.dt740_009.P24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P24Column), value, Me.dt740_009.P24Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P24Column), Me.dt740_009.P24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumIns_P24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P24Column), Me.dt740_009.NumIns_P24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.NumIns_P24Column), value, Me.dt740_009.NumIns_P24Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property NumIns_P24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P24Column), Me.dt740_009.NumIns_P24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P25Column), Me.dt740_009.P25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P25Column), value, Me.dt740_009.P25Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P25Column), Me.dt740_009.P25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Cod_1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P26Cod_1Column), Me.dt740_009.P26Cod_1Column.ColumnName)
            End Get
            Set
                If Not ("0|6|7|8|9|12|13|21".Split("|"c).Contains(value.ToString)) Then
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_1 della tabella 740_009", value.ToString))
                   Exit Property
                End If
                Me.SetField(Me(Me.dt740_009.P26Cod_1Column), value, Me.dt740_009.P26Cod_1Column.ColumnName)
            End Set
        End Property

        Public Property P26c1_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26c1_1Column), Me.dt740_009.P26c1_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P26c1_1Column), value, Me.dt740_009.P26c1_1Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P26c1_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26c1_1Column), Me.dt740_009.P26c1_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Dic_1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26Dic_1Column), Me.dt740_009.P26Dic_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P26Dic_1Column), value, Me.dt740_009.P26Dic_1Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P26Dic_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26Dic_1Column), Me.dt740_009.P26Dic_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Spe_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26Spe_1Column), Me.dt740_009.P26Spe_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P26Spe_1Column), value, Me.dt740_009.P26Spe_1Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P26Spe_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26Spe_1Column), Me.dt740_009.P26Spe_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Cod_2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P26Cod_2Column), Me.dt740_009.P26Cod_2Column.ColumnName)
            End Get
            Set
                If Not ("0|6|7|8|9|12|13|21".Split("|"c).Contains(value.ToString)) Then
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_2 della tabella 740_009", value.ToString))
                   Exit Property
                End If
                Me.SetField(Me(Me.dt740_009.P26Cod_2Column), value, Me.dt740_009.P26Cod_2Column.ColumnName)
            End Set
        End Property

        Public Property P26c1_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26c1_2Column), Me.dt740_009.P26c1_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P26c1_2Column), value, Me.dt740_009.P26c1_2Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P26c1_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26c1_2Column), Me.dt740_009.P26c1_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Dic_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26Dic_2Column), Me.dt740_009.P26Dic_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P26Dic_2Column), value, Me.dt740_009.P26Dic_2Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P26Dic_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26Dic_2Column), Me.dt740_009.P26Dic_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Spe_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26Spe_2Column), Me.dt740_009.P26Spe_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P26Spe_2Column), value, Me.dt740_009.P26Spe_2Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P26Spe_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26Spe_2Column), Me.dt740_009.P26Spe_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Cod_3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P26Cod_3Column), Me.dt740_009.P26Cod_3Column.ColumnName)
            End Get
            Set
                If Not ("0|6|7|8|9|12|13|21".Split("|"c).Contains(value.ToString)) Then
                   MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_3 della tabella 740_009", value.ToString))
                   Exit Property
                End If
                Me.SetField(Me(Me.dt740_009.P26Cod_3Column), value, Me.dt740_009.P26Cod_3Column.ColumnName)
            End Set
        End Property

        Public Property P26c1_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26c1_3Column), Me.dt740_009.P26c1_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P26c1_3Column), value, Me.dt740_009.P26c1_3Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P26c1_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26c1_3Column), Me.dt740_009.P26c1_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Dic_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26Dic_3Column), Me.dt740_009.P26Dic_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P26Dic_3Column), value, Me.dt740_009.P26Dic_3Column.ColumnName)
            End Set
        End Property

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property P26Dic_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P26Dic_3Column), Me.dt740_009.P26Dic_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Spe_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26Spe_3Column), Me.dt740_009.P26Spe_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P26Spe_3Column), value, Me.dt740_009.P26Spe_3Column.ColumnName)
            End Set
        End Property

    End Class

End Class
