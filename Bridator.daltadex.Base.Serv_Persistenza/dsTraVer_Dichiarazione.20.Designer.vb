Option Strict Off
Option Explicit On

Imports System


Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NumIIRVerIci() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.NumIIRVerIciColumn), Me.dtF24_100.NumIIRVerIciColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.NumIIRVerIciColumn), value, Me.dtF24_100.NumIIRVerIciColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatIIRRifIciN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatIIRRifIciNColumn), Me.dtF24_100.DatIIRRifIciNColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatIIRRifIciNColumn), value, Me.dtF24_100.DatIIRRifIciNColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumIIRVerIciN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.NumIIRVerIciNColumn), Me.dtF24_100.NumIIRVerIciNColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.NumIIRVerIciNColumn), value, Me.dtF24_100.NumIIRVerIciNColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarIIRIci() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.VarIIRIciColumn), Me.dtF24_100.VarIIRIciColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.VarIIRIciColumn), value, Me.dtF24_100.VarIIRIciColumn.ColumnName)
            End Set
        End Property
        
        Public Property TraErr_Cre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.TraErr_CreColumn), Me.dtF24_100.TraErr_CreColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.TraErr_CreColumn), value, Me.dtF24_100.TraErr_CreColumn.ColumnName)
            End Set
        End Property
        
        Public Property TraErr_CreAlt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.TraErr_CreAltColumn), Me.dtF24_100.TraErr_CreAltColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.TraErr_CreAltColumn), value, Me.dtF24_100.TraErr_CreAltColumn.ColumnName)
            End Set
        End Property
        
        Public Property TraErr_CreIrap() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.TraErr_CreIrapColumn), Me.dtF24_100.TraErr_CreIrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.TraErr_CreIrapColumn), value, Me.dtF24_100.TraErr_CreIrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarAcc1TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatVarAcc1TASIColumn), Me.dtF24_100.DatVarAcc1TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatVarAcc1TASIColumn), value, Me.dtF24_100.DatVarAcc1TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarAcc1TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.OraVarAcc1TASIColumn), Me.dtF24_100.OraVarAcc1TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.OraVarAcc1TASIColumn), value, Me.dtF24_100.OraVarAcc1TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property TraAError1TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.TraAError1TASIColumn), Me.dtF24_100.TraAError1TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.TraAError1TASIColumn), value, Me.dtF24_100.TraAError1TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatAccRif1TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatAccRif1TASIColumn), Me.dtF24_100.DatAccRif1TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatAccRif1TASIColumn), value, Me.dtF24_100.DatAccRif1TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumAccVer1TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.NumAccVer1TASIColumn), Me.dtF24_100.NumAccVer1TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.NumAccVer1TASIColumn), value, Me.dtF24_100.NumAccVer1TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatAccRif1TASIN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatAccRif1TASINColumn), Me.dtF24_100.DatAccRif1TASINColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatAccRif1TASINColumn), value, Me.dtF24_100.DatAccRif1TASINColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumAccVer1TASIN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.NumAccVer1TASINColumn), Me.dtF24_100.NumAccVer1TASINColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.NumAccVer1TASINColumn), value, Me.dtF24_100.NumAccVer1TASINColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarAccTASI1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.VarAccTASI1Column), Me.dtF24_100.VarAccTASI1Column.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.VarAccTASI1Column), value, Me.dtF24_100.VarAccTASI1Column.ColumnName)
            End Set
        End Property
        
        Public Property DatVarAcc2TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatVarAcc2TASIColumn), Me.dtF24_100.DatVarAcc2TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatVarAcc2TASIColumn), value, Me.dtF24_100.DatVarAcc2TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarAcc2TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.OraVarAcc2TASIColumn), Me.dtF24_100.OraVarAcc2TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.OraVarAcc2TASIColumn), value, Me.dtF24_100.OraVarAcc2TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property TraAError2TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.TraAError2TASIColumn), Me.dtF24_100.TraAError2TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.TraAError2TASIColumn), value, Me.dtF24_100.TraAError2TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatAccRif2TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatAccRif2TASIColumn), Me.dtF24_100.DatAccRif2TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatAccRif2TASIColumn), value, Me.dtF24_100.DatAccRif2TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumAccVer2TASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.NumAccVer2TASIColumn), Me.dtF24_100.NumAccVer2TASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.NumAccVer2TASIColumn), value, Me.dtF24_100.NumAccVer2TASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatAccRif2TASIN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatAccRif2TASINColumn), Me.dtF24_100.DatAccRif2TASINColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatAccRif2TASINColumn), value, Me.dtF24_100.DatAccRif2TASINColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumAccVer2TASIN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.NumAccVer2TASINColumn), Me.dtF24_100.NumAccVer2TASINColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.NumAccVer2TASINColumn), value, Me.dtF24_100.NumAccVer2TASINColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarAccTASI2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.VarAccTASI2Column), Me.dtF24_100.VarAccTASI2Column.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.VarAccTASI2Column), value, Me.dtF24_100.VarAccTASI2Column.ColumnName)
            End Set
        End Property
        
        Public Property DatVarSalTASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatVarSalTASIColumn), Me.dtF24_100.DatVarSalTASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatVarSalTASIColumn), value, Me.dtF24_100.DatVarSalTASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarSalTASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.OraVarSalTASIColumn), Me.dtF24_100.OraVarSalTASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.OraVarSalTASIColumn), value, Me.dtF24_100.OraVarSalTASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property TraSErrorTASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.TraSErrorTASIColumn), Me.dtF24_100.TraSErrorTASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.TraSErrorTASIColumn), value, Me.dtF24_100.TraSErrorTASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatSalRifTASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatSalRifTASIColumn), Me.dtF24_100.DatSalRifTASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatSalRifTASIColumn), value, Me.dtF24_100.DatSalRifTASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumSalVerTASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.NumSalVerTASIColumn), Me.dtF24_100.NumSalVerTASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.NumSalVerTASIColumn), value, Me.dtF24_100.NumSalVerTASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatSalRifTASIN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DatSalRifTASINColumn), Me.dtF24_100.DatSalRifTASINColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DatSalRifTASINColumn), value, Me.dtF24_100.DatSalRifTASINColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumSalVerTASIN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.NumSalVerTASINColumn), Me.dtF24_100.NumSalVerTASINColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.NumSalVerTASINColumn), value, Me.dtF24_100.NumSalVerTASINColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarSalTASI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.VarSalTASIColumn), Me.dtF24_100.VarSalTASIColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.VarSalTASIColumn), value, Me.dtF24_100.VarSalTASIColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataAppBilGiugno() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.DataAppBilGiugnoColumn), Me.dtF24_100.DataAppBilGiugnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.DataAppBilGiugnoColumn), value, Me.dtF24_100.DataAppBilGiugnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoVersRateCalc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_100.TipoVersRateCalcColumn), Me.dtF24_100.TipoVersRateCalcColumn.ColumnName)
            End Get
            Set
                Me.SetField(of Short)(Me(Me.dtF24_100.TipoVersRateCalcColumn), value, Me.dtF24_100.TipoVersRateCalcColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoVersRate() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_100.TipoVersRateColumn), Me.dtF24_100.TipoVersRateColumn.ColumnName)
            End Get
            Set
                Me.SetField(of Short)(Me(Me.dtF24_100.TipoVersRateColumn), value, Me.dtF24_100.TipoVersRateColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProVecchia() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_100.ProVecchiaColumn), Me.dtF24_100.ProVecchiaColumn.ColumnName)
            End Get
            Set
                Me.SetField(of String)(Me(Me.dtF24_100.ProVecchiaColumn), value, Me.dtF24_100.ProVecchiaColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
