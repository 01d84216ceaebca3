Partial Public Class ds740_217
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_217Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property Inqui2_E_ImpoFin() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Inqui2_E_ImpoFinColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Inqui2_E_ImpoFinColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Inqui2_E_ImpoFinColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.Inqui2_E_ImpoFinColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property Inqui2_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.Inqui2_E_ImpoFinColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Inqui2_E_ImpoFinColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property Inqui2_E_Detraz() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Inqui2_E_DetrazColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Inqui2_E_DetrazColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Inqui2_E_DetrazColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.Inqui2_E_DetrazColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property Inqui2_E_Detraz(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.Inqui2_E_DetrazColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Inqui2_E_DetrazColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property Filler01() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Filler01Column
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Filler01Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Filler01Column
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.Filler01Column.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.Filler01Column
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Filler01Column.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property Filler02() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Filler02Column
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Filler02Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Filler02Column
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.Filler02Column.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.Filler02Column
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Filler02Column.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property Filler03() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Filler03Column
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Filler03Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Filler03Column
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.Filler03Column.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.Filler03Column
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Filler03Column.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_LimSanPrec() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_LimSanPrecColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_LimSanPrecColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_LimSanPrecColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_LimSanPrecColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_LimSanPrec(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_LimSanPrecColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_LimSanPrecColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_MaxEroReligio() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_MaxEroReligioColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_MaxEroReligioColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_MaxEroReligioColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_MaxEroReligioColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_MaxEroReligio(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_MaxEroReligioColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_MaxEroReligioColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_ImtPassImm() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImtPassImmColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImtPassImmColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImtPassImmColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_ImtPassImmColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_ImtPassImm(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImtPassImmColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImtPassImmColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property AliRegVin_2() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.AliRegVin_2Column
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.AliRegVin_2Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.AliRegVin_2Column
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.AliRegVin_2Column.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property AliRegVin_2(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.AliRegVin_2Column
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.AliRegVin_2Column.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_ImpMaxVinc_2() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpMaxVinc_2Column
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpMaxVinc_2Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpMaxVinc_2Column
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_ImpMaxVinc_2Column.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_ImpMaxVinc_2(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpMaxVinc_2Column
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpMaxVinc_2Column.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_MaxLavPrimaOcc_1() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_MaxLavPrimaOcc_1Column
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_MaxLavPrimaOcc_1Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_MaxLavPrimaOcc_1Column
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_MaxLavPrimaOcc_1Column.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_MaxLavPrimaOcc_1(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_MaxLavPrimaOcc_1Column
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_MaxLavPrimaOcc_1Column.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_ImpMaxCalPubbl() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpMaxCalPubblColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpMaxCalPubblColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpMaxCalPubblColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_ImpMaxCalPubblColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_ImpMaxCalPubbl(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpMaxCalPubblColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpMaxCalPubblColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property Ali6162() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Ali6162Column
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Ali6162Column.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.Ali6162Column
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.Ali6162Column.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property Ali6162(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.Ali6162Column
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.Ali6162Column.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property AliqSisma() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.AliqSismaColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.AliqSismaColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.AliqSismaColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.AliqSismaColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property AliqSisma(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.AliqSismaColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.AliqSismaColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_ImpSisma() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpSismaColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpSismaColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpSismaColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_ImpSismaColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_ImpSisma(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpSismaColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpSismaColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_ImpStartupInn() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpStartupInnColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpStartupInnColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpStartupInnColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_ImpStartupInnColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_ImpStartupInn(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpStartupInnColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpStartupInnColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_ImpMantCani() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpMantCaniColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpMantCaniColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpMantCaniColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_ImpMantCaniColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_ImpMantCani(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpMantCaniColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpMantCaniColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_DonaOspe() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_DonaOspeColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_DonaOspeColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_DonaOspeColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_DonaOspeColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_DonaOspe(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_DonaOspeColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_DonaOspeColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_ImpAssVita() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpAssVitaColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpAssVitaColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpAssVitaColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_ImpAssVitaColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_ImpAssVita(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpAssVitaColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpAssVitaColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property E_ImpAssRischio() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpAssRischioColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpAssRischioColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpAssRischioColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_ImpAssRischioColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property E_ImpAssRischio(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.E_ImpAssRischioColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_ImpAssRischioColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Overloads Property AliFondoPen() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.AliFondoPenColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.AliFondoPenColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.AliFondoPenColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.AliFondoPenColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
        Public Overloads ReadOnly Property AliFondoPen(ByVal bolNegative As Boolean) As Decimal
            Get
            Dim strColName As System.Data.DataColumn = Me.dt740_217.AliFondoPenColumn
            Dim col_val As Object = Me(strColName)
            Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.AliFondoPenColumn.ColumnName, bolNegative)
            If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
            Return decVal
            End Get
        End Property
        
        Public Property E_MaxFondoPen() As Decimal
            Get
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_MaxFondoPenColumn
                Dim col_val As Object = Me(strColName)
                Dim decVal As Decimal = MyBase.GetFieldDec(col_val, Me.dt740_217.E_MaxFondoPenColumn.ColumnName, False)
                If Not Object.Equals(Me(strColName), col_val) Then Me(strColName) = col_val
                Return decVal
            End Get
            Set
                Dim strColName As System.Data.DataColumn = Me.dt740_217.E_MaxFondoPenColumn
                Dim col_val As Object = Me(strColName)
                MyBase.SetField(col_val, Value, Me.dt740_217.E_MaxFondoPenColumn.ColumnName)
                Me(strColName) = col_val
            End Set
        End Property
        
    End Class
    
End Class
