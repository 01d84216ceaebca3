Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
   Inherits DataSetBase

#Region "Classi DataTable e DataRow"

   'Definizione della classe DataRow _IMP_001Row'''''''''''''''''''''''''''''''''''''''''''''''''
   Partial Public Class _IMP_001Row
      Inherits DataRowBase

      Private dtIMP_001 As _IMP_001DataTable

      Public Overloads Property Ali_1_4 As Decimal
         Get
            Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_4Column), dtIMP_001.Ali_1_4Column.ColumnName, False)
         End Get
         Set(value As Decimal)
            MyBase.SetField(MyBase.Item(dtIMP_001.Ali_1_4Column), Value, dtIMP_001.Ali_1_4Column.ColumnName)
         End Set
      End Property
      Public Overloads ReadOnly Property Ali_1_4(bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_4Column), dtIMP_001.Ali_1_4Column.ColumnName, bolNegative)
         End Get
      End Property

      Public Overloads Property Ali_1_5 As Decimal
         Get
            Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_5Column), dtIMP_001.Ali_1_5Column.ColumnName, False)
         End Get
         Set(value As Decimal)
            MyBase.SetField(MyBase.Item(dtIMP_001.Ali_1_5Column), Value, dtIMP_001.Ali_1_5Column.ColumnName)
         End Set
      End Property
      Public Overloads ReadOnly Property Ali_1_5(bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_5Column), dtIMP_001.Ali_1_5Column.ColumnName, bolNegative)
         End Get
      End Property

      Public Overloads Property Ali_1_6 As Decimal
         Get
            Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_6Column), dtIMP_001.Ali_1_6Column.ColumnName, False)
         End Get
         Set(value As Decimal)
            MyBase.SetField(MyBase.Item(dtIMP_001.Ali_1_6Column), Value, dtIMP_001.Ali_1_6Column.ColumnName)
         End Set
      End Property
      Public Overloads ReadOnly Property Ali_1_6(bolNegative As Boolean) As Decimal
         Get
            Return MyBase.GetFieldDec(MyBase.Item(dtIMP_001.Ali_1_6Column), dtIMP_001.Ali_1_6Column.ColumnName, bolNegative)
         End Get
      End Property

      Public Property LiqFall As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.LiqFallColumn), dtIMP_001.LiqFallColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.LiqFallColumn), Value, dtIMP_001.LiqFallColumn.ColumnName)
         End Set
      End Property
      Public Property Codif As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.CodifColumn), dtIMP_001.CodifColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.CodifColumn), Value, dtIMP_001.CodifColumn.ColumnName)
         End Set
      End Property
      Public Property DesAt As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.DesAtColumn), dtIMP_001.DesAtColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.DesAtColumn), Value, dtIMP_001.DesAtColumn.ColumnName)
         End Set
      End Property
      Public Property Tassazione As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.TassazioneColumn), dtIMP_001.TassazioneColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.TassazioneColumn), Value, dtIMP_001.TassazioneColumn.ColumnName)
         End Set
      End Property
      Public Property Trasparenza As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.TrasparenzaColumn), dtIMP_001.TrasparenzaColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.TrasparenzaColumn), Value, dtIMP_001.TrasparenzaColumn.ColumnName)
         End Set
      End Property
      Public Property GeneraScCont As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.GeneraScContColumn), dtIMP_001.GeneraScContColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.GeneraScContColumn), Value, dtIMP_001.GeneraScContColumn.ColumnName)
         End Set
      End Property
      Public Property TassCons As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.TassConsColumn), dtIMP_001.TassConsColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.TassConsColumn), Value, dtIMP_001.TassConsColumn.ColumnName)
         End Set
      End Property
      Public Property Trust As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.TrustColumn), dtIMP_001.TrustColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.TrustColumn), Value, dtIMP_001.TrustColumn.ColumnName)
         End Set
      End Property
      Public Property RegimeSIIQ As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.RegimeSIIQColumn), dtIMP_001.RegimeSIIQColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.RegimeSIIQColumn), Value, dtIMP_001.RegimeSIIQColumn.ColumnName)
         End Set
      End Property
      Public Property FlagIAnnoFisc As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.FlagIAnnoFiscColumn), dtIMP_001.FlagIAnnoFiscColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.FlagIAnnoFiscColumn), Value, dtIMP_001.FlagIAnnoFiscColumn.ColumnName)
         End Set
      End Property
      Public Property FlagIAnnoDed As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.FlagIAnnoDedColumn), dtIMP_001.FlagIAnnoDedColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.FlagIAnnoDedColumn), Value, dtIMP_001.FlagIAnnoDedColumn.ColumnName)
         End Set
      End Property
      Public Property RicStorico As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.RicStoricoColumn), dtIMP_001.RicStoricoColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.RicStoricoColumn), Value, dtIMP_001.RicStoricoColumn.ColumnName)
         End Set
      End Property
      Public Property CalcIres As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.CalcIresColumn), dtIMP_001.CalcIresColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.CalcIresColumn), Value, dtIMP_001.CalcIresColumn.ColumnName)
         End Set
      End Property
      Public Property CalcIrap As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.CalcIrapColumn), dtIMP_001.CalcIrapColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.CalcIrapColumn), Value, dtIMP_001.CalcIrapColumn.ColumnName)
         End Set
      End Property
      Public Property EMail As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.EMailColumn), dtIMP_001.EMailColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.EMailColumn), Value, dtIMP_001.EMailColumn.ColumnName)
         End Set
      End Property
      Public Property NonInviareMail As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.NonInviareMailColumn), dtIMP_001.NonInviareMailColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.NonInviareMailColumn), Value, dtIMP_001.NonInviareMailColumn.ColumnName)
         End Set
      End Property
      Public Property Filler01 As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.Filler01Column), dtIMP_001.Filler01Column.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.Filler01Column), Value, dtIMP_001.Filler01Column.ColumnName)
         End Set
      End Property
      Public Property AttCess As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.AttCessColumn), dtIMP_001.AttCessColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.AttCessColumn), Value, dtIMP_001.AttCessColumn.ColumnName)
         End Set
      End Property
      Public Property CodReg As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.CodRegColumn), dtIMP_001.CodRegColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.CodRegColumn), Value, dtIMP_001.CodRegColumn.ColumnName)
         End Set
      End Property
      Public Property CodAtt As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.CodAttColumn), dtIMP_001.CodAttColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.CodAttColumn), Value, dtIMP_001.CodAttColumn.ColumnName)
         End Set
      End Property
      Public Property DesAtt As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.DesAttColumn), dtIMP_001.DesAttColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.DesAttColumn), Value, dtIMP_001.DesAttColumn.ColumnName)
         End Set
      End Property
      Public Property TipoCont As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.TipoContColumn), dtIMP_001.TipoContColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.TipoContColumn), Value, dtIMP_001.TipoContColumn.ColumnName)
         End Set
      End Property
      Public Property ImpCon As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.ImpConColumn), dtIMP_001.ImpConColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.ImpConColumn), Value, dtIMP_001.ImpConColumn.ColumnName)
         End Set
      End Property
      Public Property StatoDiv As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.StatoDivColumn), dtIMP_001.StatoDivColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.StatoDivColumn), Value, dtIMP_001.StatoDivColumn.ColumnName)
         End Set
      End Property
      Public Property StatoPF As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.StatoPFColumn), dtIMP_001.StatoPFColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.StatoPFColumn), Value, dtIMP_001.StatoPFColumn.ColumnName)
         End Set
      End Property
      Public Property Regione As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.RegioneColumn), dtIMP_001.RegioneColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.RegioneColumn), Value, dtIMP_001.RegioneColumn.ColumnName)
         End Set
      End Property
      Public Property CalcDispIrap As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.CalcDispIrapColumn), dtIMP_001.CalcDispIrapColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.CalcDispIrapColumn), Value, dtIMP_001.CalcDispIrapColumn.ColumnName)
         End Set
      End Property
      Public Property CodSog As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.CodSogColumn), dtIMP_001.CodSogColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.CodSogColumn), Value, dtIMP_001.CodSogColumn.ColumnName)
         End Set
      End Property
      Public Property DispIrap As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.DispIrapColumn), dtIMP_001.DispIrapColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.DispIrapColumn), Value, dtIMP_001.DispIrapColumn.ColumnName)
         End Set
      End Property
      Public Property Situaz As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.SituazColumn), dtIMP_001.SituazColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.SituazColumn), Value, dtIMP_001.SituazColumn.ColumnName)
         End Set
      End Property
      Public Property Natura As Short
         Get
            Return MyBase.GetFieldShort(MyBase.Item(dtIMP_001.NaturaColumn), dtIMP_001.NaturaColumn.ColumnName)
         End Get
         Set(value As Short)
            MyBase.SetField(MyBase.Item(dtIMP_001.NaturaColumn), Value, dtIMP_001.NaturaColumn.ColumnName)
         End Set
      End Property
      Public Property CodRegOld As String
         Get
            Return MyBase.GetFieldString(MyBase.Item(dtIMP_001.CodRegOldColumn), dtIMP_001.CodRegOldColumn.ColumnName)
         End Get
         Set(value As String)
            MyBase.SetField(MyBase.Item(dtIMP_001.CodRegOldColumn), Value, dtIMP_001.CodRegOldColumn.ColumnName)
         End Set
      End Property
   End Class
#End Region

End Class
