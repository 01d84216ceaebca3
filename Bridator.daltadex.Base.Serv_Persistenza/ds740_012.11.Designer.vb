Option Strict Off
Option Explicit On

Partial Public Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_012Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property TipoSogg() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_012.TipoSoggColumn), Me.dt740_012.TipoSoggColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSogg della tabella 740_012", value.ToString()))
                Else
                    Me.SetField(Me.Item(Me.dt740_012.TipoSoggColumn), value, Me.dt740_012.TipoSoggColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ConfFatt() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_012.ConfFattColumn), Me.dt740_012.ConfFattColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_012.ConfFattColumn), value, Me.dt740_012.ConfFattColumn.ColumnName)
            End Set
        End Property

        Public Property E_Fatturato() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.E_FatturatoColumn), Me.dt740_012.E_FatturatoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_012.E_FatturatoColumn), value, Me.dt740_012.E_FatturatoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_Fatturato(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.E_FatturatoColumn), Me.dt740_012.E_FatturatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DirCamDovuto() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirCamDovutoColumn), Me.dt740_012.DirCamDovutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.DirCamDovutoColumn), value, Me.dt740_012.DirCamDovutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirCamDovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirCamDovutoColumn), Me.dt740_012.DirCamDovutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Pagato() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_012.PagatoColumn), Me.dt740_012.PagatoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_012.PagatoColumn), value, Me.dt740_012.PagatoColumn.ColumnName)
            End Set
        End Property

        Public Property DirCamVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirCamVersColumn), Me.dt740_012.DirCamVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.DirCamVersColumn), value, Me.dt740_012.DirCamVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirCamVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirCamVersColumn), Me.dt740_012.DirCamVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DirAnnuo() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirAnnuoColumn), Me.dt740_012.DirAnnuoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.DirAnnuoColumn), value, Me.dt740_012.DirAnnuoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirAnnuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirAnnuoColumn), Me.dt740_012.DirAnnuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DirAnnuoTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirAnnuoTotColumn), Me.dt740_012.DirAnnuoTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.DirAnnuoTotColumn), value, Me.dt740_012.DirAnnuoTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirAnnuoTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirAnnuoTotColumn), Me.dt740_012.DirAnnuoTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PercMagg() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.PercMaggColumn), Me.dt740_012.PercMaggColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.PercMaggColumn), value, Me.dt740_012.PercMaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PercMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.PercMaggColumn), Me.dt740_012.PercMaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpMagg() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.ImpMaggColumn), Me.dt740_012.ImpMaggColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.ImpMaggColumn), value, Me.dt740_012.ImpMaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.ImpMaggColumn), Me.dt740_012.ImpMaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DirCamVersSede() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirCamVersSedeColumn), Me.dt740_012.DirCamVersSedeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.DirCamVersSedeColumn), value, Me.dt740_012.DirCamVersSedeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirCamVersSede(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirCamVersSedeColumn), Me.dt740_012.DirCamVersSedeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumUniLoc() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_012.NumUniLocColumn), Me.dt740_012.NumUniLocColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt740_012.NumUniLocColumn), value, Me.dt740_012.NumUniLocColumn.ColumnName)
            End Set
        End Property

        Public Property DirCamDovLoc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirCamDovLocColumn), Me.dt740_012.DirCamDovLocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.DirCamDovLocColumn), value, Me.dt740_012.DirCamDovLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirCamDovLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.DirCamDovLocColumn), Me.dt740_012.DirCamDovLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIrpefP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.SalIrpefPColumn), Me.dt740_012.SalIrpefPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.SalIrpefPColumn), value, Me.dt740_012.SalIrpefPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIrpefP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.SalIrpefPColumn), Me.dt740_012.SalIrpefPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AddRegP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.AddRegPColumn), Me.dt740_012.AddRegPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.AddRegPColumn), value, Me.dt740_012.AddRegPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AddRegP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.AddRegPColumn), Me.dt740_012.AddRegPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AddComP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.AddComPColumn), Me.dt740_012.AddComPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.AddComPColumn), value, Me.dt740_012.AddComPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AddComP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.AddComPColumn), Me.dt740_012.AddComPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccAddComP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.AccAddComPColumn), Me.dt740_012.AccAddComPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.AccAddComPColumn), value, Me.dt740_012.AccAddComPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccAddComP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.AccAddComPColumn), Me.dt740_012.AccAddComPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIrapP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.SalIrapPColumn), Me.dt740_012.SalIrapPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.SalIrapPColumn), value, Me.dt740_012.SalIrapPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIrapP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.SalIrapPColumn), Me.dt740_012.SalIrapPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1IrpefP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.Ac1IrpefPColumn), Me.dt740_012.Ac1IrpefPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.Ac1IrpefPColumn), value, Me.dt740_012.Ac1IrpefPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1IrpefP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.Ac1IrpefPColumn), Me.dt740_012.Ac1IrpefPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1IrapP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.Ac1IrapPColumn), Me.dt740_012.Ac1IrapPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.Ac1IrapPColumn), value, Me.dt740_012.Ac1IrapPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1IrapP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.Ac1IrapPColumn), Me.dt740_012.Ac1IrapPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvsTitP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.IvsTitPColumn), Me.dt740_012.IvsTitPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.IvsTitPColumn), value, Me.dt740_012.IvsTitPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvsTitP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.IvsTitPColumn), Me.dt740_012.IvsTitPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvsColP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.IvsColPColumn), Me.dt740_012.IvsColPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.IvsColPColumn), value, Me.dt740_012.IvsColPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvsColP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.IvsColPColumn), Me.dt740_012.IvsColPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIvsTitP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.SalIvsTitPColumn), Me.dt740_012.SalIvsTitPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.SalIvsTitPColumn), value, Me.dt740_012.SalIvsTitPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIvsTitP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.SalIvsTitPColumn), Me.dt740_012.SalIvsTitPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1IvsTitP() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_012.Ac1IvsTitPColumn), Me.dt740_012.Ac1IvsTitPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_012.Ac1IvsTitPColumn), value, Me.dt740_012.Ac1IvsTitPColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
