Partial Public Class ds740_035
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_035Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        
        Public Overloads ReadOnly Property S9_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S9_5_IresColumn), Me.dt740_035.S9_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PerdIll_5_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIll_5_IresColumn), Me.dt740_035.PerdIll_5_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.PerdIll_5_IresColumn), value, Me.dt740_035.PerdIll_5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerdIll_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIll_5_IresColumn), Me.dt740_035.PerdIll_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S9Ill_5_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S9Ill_5_IresColumn), Me.dt740_035.S9Ill_5_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S9Ill_5_IresColumn), value, Me.dt740_035.S9Ill_5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S9Ill_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S9Ill_5_IresColumn), Me.dt740_035.S9Ill_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TotPerdite_5_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerdite_5_IresColumn), Me.dt740_035.TotPerdite_5_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.TotPerdite_5_IresColumn), value, Me.dt740_035.TotPerdite_5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotPerdite_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerdite_5_IresColumn), Me.dt740_035.TotPerdite_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM_6_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LM_6_IresColumn), Me.dt740_035.LM_6_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.LM_6_IresColumn), value, Me.dt740_035.LM_6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LM_6_IresColumn), Me.dt740_035.LM_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Misura80_6_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.Misura80_6_IresColumn), Me.dt740_035.Misura80_6_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.Misura80_6_IresColumn), value, Me.dt740_035.Misura80_6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Misura80_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.Misura80_6_IresColumn), Me.dt740_035.Misura80_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S9_6_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S9_6_IresColumn), Me.dt740_035.S9_6_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S9_6_IresColumn), value, Me.dt740_035.S9_6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S9_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S9_6_IresColumn), Me.dt740_035.S9_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property PerdIll_6_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIll_6_IresColumn), Me.dt740_035.PerdIll_6_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.PerdIll_6_IresColumn), value, Me.dt740_035.PerdIll_6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerdIll_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIll_6_IresColumn), Me.dt740_035.PerdIll_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S9Ill_6_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S9Ill_6_IresColumn), Me.dt740_035.S9Ill_6_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S9Ill_6_IresColumn), value, Me.dt740_035.S9Ill_6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S9Ill_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S9Ill_6_IresColumn), Me.dt740_035.S9Ill_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TotPerdite_6_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerdite_6_IresColumn), Me.dt740_035.TotPerdite_6_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.TotPerdite_6_IresColumn), value, Me.dt740_035.TotPerdite_6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotPerdite_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerdite_6_IresColumn), Me.dt740_035.TotPerdite_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S25_c1Num() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.S25_c1NumColumn), Me.dt740_035.S25_c1NumColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S25_c1NumColumn), value, Me.dt740_035.S25_c1NumColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S25_c2Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S25_c2ImpColumn), Me.dt740_035.S25_c2ImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S25_c2ImpColumn), value, Me.dt740_035.S25_c2ImpColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S25_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S25_c2ImpColumn), Me.dt740_035.S25_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S25_c3Num() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.S25_c3NumColumn), Me.dt740_035.S25_c3NumColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S25_c3NumColumn), value, Me.dt740_035.S25_c3NumColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S25_c4Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S25_c4ImpColumn), Me.dt740_035.S25_c4ImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S25_c4ImpColumn), value, Me.dt740_035.S25_c4ImpColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S25_c4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S25_c4ImpColumn), Me.dt740_035.S25_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S26_c1Num() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.S26_c1NumColumn), Me.dt740_035.S26_c1NumColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S26_c1NumColumn), value, Me.dt740_035.S26_c1NumColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S26_c2Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S26_c2ImpColumn), Me.dt740_035.S26_c2ImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S26_c2ImpColumn), value, Me.dt740_035.S26_c2ImpColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S26_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S26_c2ImpColumn), Me.dt740_035.S26_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S26_c3Num() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.S26_c3NumColumn), Me.dt740_035.S26_c3NumColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S26_c3NumColumn), value, Me.dt740_035.S26_c3NumColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S26_c4Imp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S26_c4ImpColumn), Me.dt740_035.S26_c4ImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S26_c4ImpColumn), value, Me.dt740_035.S26_c4ImpColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S26_c4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S26_c4ImpColumn), Me.dt740_035.S26_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S32PossessoDoc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_035.S32PossessoDocColumn), Me.dt740_035.S32PossessoDocColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S32PossessoDocColumn), value, Me.dt740_035.S32PossessoDocColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S32CompPositivi() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S32CompPositiviColumn), Me.dt740_035.S32CompPositiviColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S32CompPositiviColumn), value, Me.dt740_035.S32CompPositiviColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S32CompPositivi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S32CompPositiviColumn), Me.dt740_035.S32CompPositiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S32CompNegativi() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S32CompNegativiColumn), Me.dt740_035.S32CompNegativiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S32CompNegativiColumn), value, Me.dt740_035.S32CompNegativiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S32CompNegativi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S32CompNegativiColumn), Me.dt740_035.S32CompNegativiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S40TotRit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S40TotRitColumn), Me.dt740_035.S40TotRitColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S40TotRitColumn), value, Me.dt740_035.S40TotRitColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S40TotRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S40TotRitColumn), Me.dt740_035.S40TotRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RipS40TotRit() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.RipS40TotRitColumn), Me.dt740_035.RipS40TotRitColumn.ColumnName)
            End Get
            Set
                If (Not ("0|1|2".Contains(value.ToString()))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipS40TotRit della tabella 740_035", value.ToString()))
                Else
                    MyBase.SetField(Me(Me.dt740_035.RipS40TotRitColumn), value, Me.dt740_035.RipS40TotRitColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property NumRighiRAI() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.NumRighiRAIColumn), Me.dt740_035.NumRighiRAIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.NumRighiRAIColumn), value, Me.dt740_035.NumRighiRAIColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProvenienzaBil() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_035.ProvenienzaBilColumn), Me.dt740_035.ProvenienzaBilColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.ProvenienzaBilColumn), value, Me.dt740_035.ProvenienzaBilColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S97ImmImmat() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S97ImmImmatColumn), Me.dt740_035.S97ImmImmatColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_035.S97ImmImmatColumn), value, Me.dt740_035.S97ImmImmatColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
