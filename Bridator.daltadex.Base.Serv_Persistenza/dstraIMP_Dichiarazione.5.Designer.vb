Partial Public Class dsTraIMP_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dtIMP_044 As _IMP_044DataTable
        
        Public Property PlusvNoRateizz_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.PlusvNoRateizz_c1Column), dtIMP_044.PlusvNoRateizz_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.PlusvNoRateizz_c1Column), value, dtIMP_044.PlusvNoRateizz_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvNoRateizz_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.PlusvNoRateizz_c1Column), dtIMP_044.PlusvNoRateizz_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvNoRateizz_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.PlusvNoRateizz_c2Column), dtIMP_044.PlusvNoRateizz_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.PlusvNoRateizz_c2Column), value, dtIMP_044.PlusvNoRateizz_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvNoRateizz_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.PlusvNoRateizz_c2Column), dtIMP_044.PlusvNoRateizz_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ContrNoRateizz() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.ContrNoRateizzColumn), dtIMP_044.ContrNoRateizzColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.ContrNoRateizzColumn), value, dtIMP_044.ContrNoRateizzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrNoRateizz(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.ContrNoRateizzColumn), dtIMP_044.ContrNoRateizzColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ContrAut_daAltA() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.ContrAut_daAltAColumn), dtIMP_044.ContrAut_daAltAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.ContrAut_daAltAColumn), value, dtIMP_044.ContrAut_daAltAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrAut_daAltA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.ContrAut_daAltAColumn), dtIMP_044.ContrAut_daAltAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompAmmArt95c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompAmmArt95c5Column), dtIMP_044.CompAmmArt95c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.CompAmmArt95c5Column), value, dtIMP_044.CompAmmArt95c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompAmmArt95c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompAmmArt95c5Column), dtIMP_044.CompAmmArt95c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompNoSoci() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompNoSociColumn), dtIMP_044.CompNoSociColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.CompNoSociColumn), value, dtIMP_044.CompNoSociColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompNoSoci(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompNoSociColumn), dtIMP_044.CompNoSociColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompProf() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompProfColumn), dtIMP_044.CompProfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.CompProfColumn), value, dtIMP_044.CompProfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompProf(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompProfColumn), dtIMP_044.CompProfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompCoCoCo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompCoCoCoColumn), dtIMP_044.CompCoCoCoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.CompCoCoCoColumn), value, dtIMP_044.CompCoCoCoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompCoCoCo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.CompCoCoCoColumn), dtIMP_044.CompCoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpesePiuEs() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpesePiuEsColumn), dtIMP_044.SpesePiuEsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.SpesePiuEsColumn), value, dtIMP_044.SpesePiuEsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpesePiuEsColumn), dtIMP_044.SpesePiuEsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpManutComp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpManutCompColumn), dtIMP_044.SpManutCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.SpManutCompColumn), value, dtIMP_044.SpManutCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpManutComp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.SpManutCompColumn), dtIMP_044.SpManutCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvRat_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.PlusvRat_c1Column), dtIMP_044.PlusvRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.PlusvRat_c1Column), value, dtIMP_044.PlusvRat_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvRat_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.PlusvRat_c1Column), dtIMP_044.PlusvRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvRat_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.PlusvRat_c2Column), dtIMP_044.PlusvRat_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.PlusvRat_c2Column), value, dtIMP_044.PlusvRat_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvRat_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.PlusvRat_c2Column), dtIMP_044.PlusvRat_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QuotaPlusv_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.QuotaPlusv_c1Column), dtIMP_044.QuotaPlusv_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.QuotaPlusv_c1Column), value, dtIMP_044.QuotaPlusv_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuotaPlusv_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.QuotaPlusv_c1Column), dtIMP_044.QuotaPlusv_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QuotaPlusv_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.QuotaPlusv_c2Column), dtIMP_044.QuotaPlusv_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.QuotaPlusv_c2Column), value, dtIMP_044.QuotaPlusv_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuotaPlusv_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.QuotaPlusv_c2Column), dtIMP_044.QuotaPlusv_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ContrRat_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.ContrRat_c1Column), dtIMP_044.ContrRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.ContrRat_c1Column), value, dtIMP_044.ContrRat_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrRat_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.ContrRat_c1Column), dtIMP_044.ContrRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QuotaContr_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.QuotaContr_c2Column), dtIMP_044.QuotaContr_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.QuotaContr_c2Column), value, dtIMP_044.QuotaContr_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuotaContr_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.QuotaContr_c2Column), dtIMP_044.QuotaContr_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ForzaQuadro() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIMP_044.ForzaQuadroColumn), dtIMP_044.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIMP_044.ForzaQuadroColumn), value, dtIMP_044.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_G() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIMP_044.Calc_GColumn), dtIMP_044.Calc_GColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G della tabella IMP_044", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dtIMP_044.Calc_GColumn), value, dtIMP_044.Calc_GColumn.ColumnName)
                End If
                
            End Set
        End Property
        
        Public Property RicArt85_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.RicArt85_c2Column), dtIMP_044.RicArt85_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.RicArt85_c2Column), value, dtIMP_044.RicArt85_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicArt85_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.RicArt85_c2Column), dtIMP_044.RicArt85_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriRicavi() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.AltriRicaviColumn), dtIMP_044.AltriRicaviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.AltriRicaviColumn), value, dtIMP_044.AltriRicaviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriRicavi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.AltriRicaviColumn), dtIMP_044.AltriRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsistInizialiArt92() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.EsistInizialiArt92Column), dtIMP_044.EsistInizialiArt92Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.EsistInizialiArt92Column), value, dtIMP_044.EsistInizialiArt92Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsistInizialiArt92(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.EsistInizialiArt92Column), dtIMP_044.EsistInizialiArt92Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsistInizialiArt93() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.EsistInizialiArt93Column), dtIMP_044.EsistInizialiArt93Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIMP_044.EsistInizialiArt93Column), value, dtIMP_044.EsistInizialiArt93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsistInizialiArt93(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_044.EsistInizialiArt93Column), dtIMP_044.EsistInizialiArt93Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
