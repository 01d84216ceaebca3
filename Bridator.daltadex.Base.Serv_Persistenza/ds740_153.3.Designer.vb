Option Strict Off
Option Explicit On

Partial Public Class ds740_153
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_153Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property MesiA() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_153.MesiAColumn), Me.dt740_153.MesiAColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.MesiAColumn), value, Me.dt740_153.MesiAColumn.ColumnName)
            End Set
        End Property
        
        Public Property MesiADa() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_153.MesiADaColumn), Me.dt740_153.MesiADaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.MesiADaColumn), value, Me.dt740_153.MesiADaColumn.ColumnName)
            End Set
        End Property
        
        Public Property MesiAA() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_153.MesiAAColumn), Me.dt740_153.MesiAAColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.MesiAAColumn), value, Me.dt740_153.MesiAAColumn.ColumnName)
            End Set
        End Property
        
        Public Property RipRedditi() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_153.RipRedditiColumn), Me.dt740_153.RipRedditiColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipRedditi della tabella 740_153", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_153.RipRedditiColumn), value, Me.dt740_153.RipRedditiColumn.ColumnName)
            End Set
        End Property
        
        Public Property RedE() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedEColumn), Me.dt740_153.RedEColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.RedEColumn), value, Me.dt740_153.RedEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedE(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedEColumn), Me.dt740_153.RedEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedH() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedHColumn), Me.dt740_153.RedHColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.RedHColumn), value, Me.dt740_153.RedHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedH(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedHColumn), Me.dt740_153.RedHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedLM() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedLMColumn), Me.dt740_153.RedLMColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.RedLMColumn), value, Me.dt740_153.RedLMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedLM(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedLMColumn), Me.dt740_153.RedLMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedL26() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedL26Column), Me.dt740_153.RedL26Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.RedL26Column), value, Me.dt740_153.RedL26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedL26(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedL26Column), Me.dt740_153.RedL26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedLavAut() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedLavAutColumn), Me.dt740_153.RedLavAutColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.RedLavAutColumn), value, Me.dt740_153.RedLavAutColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedLavAut(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedLavAutColumn), Me.dt740_153.RedLavAutColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedL() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedLColumn), Me.dt740_153.RedLColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.RedLColumn), value, Me.dt740_153.RedLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedL(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedLColumn), Me.dt740_153.RedLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriComp() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.AltriCompColumn), Me.dt740_153.AltriCompColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.AltriCompColumn), value, Me.dt740_153.AltriCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriComp(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.AltriCompColumn), Me.dt740_153.AltriCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriReddAss() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.AltriReddAssColumn), Me.dt740_153.AltriReddAssColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.AltriReddAssColumn), value, Me.dt740_153.AltriReddAssColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriReddAss(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.AltriReddAssColumn), Me.dt740_153.AltriReddAssColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreSpese() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.AltreSpeseColumn), Me.dt740_153.AltreSpeseColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.AltreSpeseColumn), value, Me.dt740_153.AltreSpeseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreSpese(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.AltreSpeseColumn), Me.dt740_153.AltreSpeseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Reddito() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedditoColumn), Me.dt740_153.RedditoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.RedditoColumn), value, Me.dt740_153.RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Reddito(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.RedditoColumn), Me.dt740_153.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpAmmLoc() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.ImpAmmLocColumn), Me.dt740_153.ImpAmmLocColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.ImpAmmLocColumn), value, Me.dt740_153.ImpAmmLocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpAmmLoc(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.ImpAmmLocColumn), Me.dt740_153.ImpAmmLocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1_Dal() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_153.R1_DalColumn), Me.dt740_153.R1_DalColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.R1_DalColumn), value, Me.dt740_153.R1_DalColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1_Al() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_153.R1_AlColumn), Me.dt740_153.R1_AlColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.R1_AlColumn), value, Me.dt740_153.R1_AlColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1_Reddito() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_RedditoColumn), Me.dt740_153.R1_RedditoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.R1_RedditoColumn), value, Me.dt740_153.R1_RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1_Reddito(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_RedditoColumn), Me.dt740_153.R1_RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1_Mesi() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_153.R1_MesiColumn), Me.dt740_153.R1_MesiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.R1_MesiColumn), value, Me.dt740_153.R1_MesiColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1_QuoAmmLoc() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_QuoAmmLocColumn), Me.dt740_153.R1_QuoAmmLocColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.R1_QuoAmmLocColumn), value, Me.dt740_153.R1_QuoAmmLocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1_QuoAmmLoc(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_QuoAmmLocColumn), Me.dt740_153.R1_QuoAmmLocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1_RedImp() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_RedImpColumn), Me.dt740_153.R1_RedImpColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.R1_RedImpColumn), value, Me.dt740_153.R1_RedImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1_RedImp(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_RedImpColumn), Me.dt740_153.R1_RedImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1_Codice() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_153.R1_CodiceColumn), Me.dt740_153.R1_CodiceColumn.ColumnName)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1_Codice della tabella 740_153", value))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_153.R1_CodiceColumn), value, Me.dt740_153.R1_CodiceColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1_ContrDov() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_ContrDovColumn), Me.dt740_153.R1_ContrDovColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.R1_ContrDovColumn), value, Me.dt740_153.R1_ContrDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1_ContrDov(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_ContrDovColumn), Me.dt740_153.R1_ContrDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1_AccVer() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_AccVerColumn), Me.dt740_153.R1_AccVerColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.R1_AccVerColumn), value, Me.dt740_153.R1_AccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1_AccVer(ByVal [bolNegative] As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_AccVerColumn), Me.dt740_153.R1_AccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1_CodiceContrSosp() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_153.R1_CodiceContrSospColumn), Me.dt740_153.R1_CodiceContrSospColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2|3".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1_CodiceContrSosp della tabella 740_153", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_153.R1_CodiceContrSospColumn), value, Me.dt740_153.R1_CodiceContrSospColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1_ContrSosp() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt740_153.R1_ContrSospColumn), Me.dt740_153.R1_ContrSospColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_153.R1_ContrSospColumn), value, Me.dt740_153.R1_ContrSospColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
