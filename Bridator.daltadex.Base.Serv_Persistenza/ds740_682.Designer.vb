Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(),  _
 DebuggerStepThrough()> _
Public Class ds740_682
    Inherits DataSetBase
    'Dichiaraciones 
    Private dt740_682 As _740_682DataTable

    'Constructors 
    Public Sub New()
        Call InitClass()
    End Sub
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If strSchema IsNot Nothing Then
            Dim DS As New DataSet()
            Dim xmlReader As New Xml.XmlTextReader(New IO.StringReader(strSchema))
            xmlReader.DtdProcessing = Xml.DtdProcessing.Prohibit
            DS.ReadXmlSchema(xmlReader)
            If DS.Tables("740_682") IsNot Nothing Then Tables.Add(New _740_682DataTable(DS.Tables("740_682")))
            Me.DataSetName = DS.DataSetName
            Me.EnforceConstraints = DS.EnforceConstraints
            Me.Merge(DS, False, System.Data.MissingSchemaAction.Add)
            Call Me.InitVars()
        Else
            Call InitClass()
        End If

        Call MyBase.GetSerializationData(info, context)
    End Sub

    'Dichiaraciones - MEMBERS
    Friend Sub InitVars() 
        Me.dt740_682 = CType(Me.Tables("740_682"), _740_682DataTable)
        If dt740_682 IsNot Nothing Then Call dt740_682.InitVars()

    End Sub
    ' HELPER
    Private Sub InitClass()
        Me.DataSetName = "ds740_682"
        Me.EnforceConstraints = True

        Me.dt740_682 = New _740_682DataTable()
        Me.Tables.Add(Me.dt740_682)

    End Sub
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    'PROPRIETà

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    'TABELLE
    Public ReadOnly Property _740_682() As _740_682DataTable
        Get
            Return Me.dt740_682
        End Get
    End Property


    'Metodos - UTILITY methods 
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_682 = CType(MyBase.Clone, ds740_682)
        cln.InitVars()
        Return cln
    End Function


    '.740_682 
    <DebuggerStepThrough()> _
    Public Class _740_682DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        'Dichiaraciones - MEMBERS
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM91c1 As DataColumn
        Private dcM91c2 As DataColumn
        Private dcM91c3_AAComm As DataColumn
        Private dcM91c3_MMComm As DataColumn
        Private dcM91c4 As DataColumn
        Private dcM91c5 As DataColumn
        Private dcFlag_TfrNoRiv As DataColumn
        Private dcTfrNoRiv As DataColumn
        Private dcM91c6 As DataColumn
        Private dcM91c7 As DataColumn
        Private dcM91c8 As DataColumn
        Private dcM91c9 As DataColumn
        Private dcM91c10_AA As DataColumn
        Private dcM91c10_MM As DataColumn
        Private dcM91c11_AAParz As DataColumn
        Private dcM91c11_MMParz As DataColumn
        Private dcM91c12 As DataColumn
        Private dcM91c13 As DataColumn
        Private dcM91c14 As DataColumn
        Private dcM91c15 As DataColumn
        Private dcCalc_M91c16 As DataColumn
        Private dcM91c16 As DataColumn
        Private dcM91c17 As DataColumn
        Private dcM91c18 As DataColumn
        Private dcCalc_M91c19 As DataColumn
        Private dcM91c19 As DataColumn
        Private dcM91c20 As DataColumn
        Private dcM91c21 As DataColumn
        Private dcM91c22 As DataColumn
        Private dcM91c23 As DataColumn
        Private dcM91c24 As DataColumn
        Private dcM91c25 As DataColumn
        Private dcM91c26 As DataColumn
        Private dcM91c27_AA As DataColumn
        Private dcM91c27_MM As DataColumn
        Private dcM91c28_AAParz As DataColumn
        Private dcM91c28_MMParz As DataColumn
        Private dcM91c29 As DataColumn
        Private dcM91c30 As DataColumn
        Private dcM91c31 As DataColumn
        Private dcM91c32 As DataColumn
        Private dcM91c33 As DataColumn
        Private dcM91c34 As DataColumn
        Private dcCalc_M91c35 As DataColumn
        Private dcM91c35 As DataColumn
        Private dcCalc_M91c36 As DataColumn
        Private dcM91c36 As DataColumn
        Private dcM91c37 As DataColumn
        Private dcM91c38 As DataColumn
        Private dcM91c39 As DataColumn
        Private dcM91c40 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        'Constructors 
        Friend Sub New()
            MyBase.New("740_682")
            Call Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        'Dichiaraciones - MEMBERS
        Friend Sub InitVars() 
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_M = MyBase.Columns("Calc_M")
            Me.dcM91c1 = MyBase.Columns("M91c1")
            Me.dcM91c2 = MyBase.Columns("M91c2")
            Me.dcM91c3_AAComm = MyBase.Columns("M91c3_AAComm")
            Me.dcM91c3_MMComm = MyBase.Columns("M91c3_MMComm")
            Me.dcM91c4 = MyBase.Columns("M91c4")
            Me.dcM91c5 = MyBase.Columns("M91c5")
            Me.dcFlag_TfrNoRiv = MyBase.Columns("Flag_TfrNoRiv")
            Me.dcTfrNoRiv = MyBase.Columns("TfrNoRiv")
            Me.dcM91c6 = MyBase.Columns("M91c6")
            Me.dcM91c7 = MyBase.Columns("M91c7")
            Me.dcM91c8 = MyBase.Columns("M91c8")
            Me.dcM91c9 = MyBase.Columns("M91c9")
            Me.dcM91c10_AA = MyBase.Columns("M91c10_AA")
            Me.dcM91c10_MM = MyBase.Columns("M91c10_MM")
            Me.dcM91c11_AAParz = MyBase.Columns("M91c11_AAParz")
            Me.dcM91c11_MMParz = MyBase.Columns("M91c11_MMParz")
            Me.dcM91c12 = MyBase.Columns("M91c12")
            Me.dcM91c13 = MyBase.Columns("M91c13")
            Me.dcM91c14 = MyBase.Columns("M91c14")
            Me.dcM91c15 = MyBase.Columns("M91c15")
            Me.dcCalc_M91c16 = MyBase.Columns("Calc_M91c16")
            Me.dcM91c16 = MyBase.Columns("M91c16")
            Me.dcM91c17 = MyBase.Columns("M91c17")
            Me.dcM91c18 = MyBase.Columns("M91c18")
            Me.dcCalc_M91c19 = MyBase.Columns("Calc_M91c19")
            Me.dcM91c19 = MyBase.Columns("M91c19")
            Me.dcM91c20 = MyBase.Columns("M91c20")
            Me.dcM91c21 = MyBase.Columns("M91c21")
            Me.dcM91c22 = MyBase.Columns("M91c22")
            Me.dcM91c23 = MyBase.Columns("M91c23")
            Me.dcM91c24 = MyBase.Columns("M91c24")
            Me.dcM91c25 = MyBase.Columns("M91c25")
            Me.dcM91c26 = MyBase.Columns("M91c26")
            Me.dcM91c27_AA = MyBase.Columns("M91c27_AA")
            Me.dcM91c27_MM = MyBase.Columns("M91c27_MM")
            Me.dcM91c28_AAParz = MyBase.Columns("M91c28_AAParz")
            Me.dcM91c28_MMParz = MyBase.Columns("M91c28_MMParz")
            Me.dcM91c29 = MyBase.Columns("M91c29")
            Me.dcM91c30 = MyBase.Columns("M91c30")
            Me.dcM91c31 = MyBase.Columns("M91c31")
            Me.dcM91c32 = MyBase.Columns("M91c32")
            Me.dcM91c33 = MyBase.Columns("M91c33")
            Me.dcM91c34 = MyBase.Columns("M91c34")
            Me.dcCalc_M91c35 = MyBase.Columns("Calc_M91c35")
            Me.dcM91c35 = MyBase.Columns("M91c35")
            Me.dcCalc_M91c36 = MyBase.Columns("Calc_M91c36")
            Me.dcM91c36 = MyBase.Columns("M91c36")
            Me.dcM91c37 = MyBase.Columns("M91c37")
            Me.dcM91c38 = MyBase.Columns("M91c38")
            Me.dcM91c39 = MyBase.Columns("M91c39")
            Me.dcM91c40 = MyBase.Columns("M91c40")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        ' HELPER
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcCalc_M = New DataColumn("Calc_M", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M)

            Me.dcM91c1 = New DataColumn("M91c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM91c1.MaxLength = 8
            MyBase.Columns.Add(Me.dcM91c1)

            Me.dcM91c2 = New DataColumn("M91c2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM91c2.MaxLength = 8
            MyBase.Columns.Add(Me.dcM91c2)

            Me.dcM91c3_AAComm = New DataColumn("M91c3_AAComm", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c3_AAComm)

            Me.dcM91c3_MMComm = New DataColumn("M91c3_MMComm", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c3_MMComm)

            Me.dcM91c4 = New DataColumn("M91c4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c4)

            Me.dcM91c5 = New DataColumn("M91c5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM91c5.MaxLength = 16
            MyBase.Columns.Add(Me.dcM91c5)

            Me.dcFlag_TfrNoRiv = New DataColumn("Flag_TfrNoRiv", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFlag_TfrNoRiv)

            Me.dcTfrNoRiv = New DataColumn("TfrNoRiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTfrNoRiv)

            Me.dcM91c6 = New DataColumn("M91c6", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c6)

            Me.dcM91c7 = New DataColumn("M91c7", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c7)

            Me.dcM91c8 = New DataColumn("M91c8", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM91c8.MaxLength = 1
            MyBase.Columns.Add(Me.dcM91c8)

            Me.dcM91c9 = New DataColumn("M91c9", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c9)

            Me.dcM91c10_AA = New DataColumn("M91c10_AA", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c10_AA)

            Me.dcM91c10_MM = New DataColumn("M91c10_MM", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c10_MM)

            Me.dcM91c11_AAParz = New DataColumn("M91c11_AAParz", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c11_AAParz)

            Me.dcM91c11_MMParz = New DataColumn("M91c11_MMParz", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c11_MMParz)

            Me.dcM91c12 = New DataColumn("M91c12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c12)

            Me.dcM91c13 = New DataColumn("M91c13", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c13)

            Me.dcM91c14 = New DataColumn("M91c14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM91c14.MaxLength = 1
            MyBase.Columns.Add(Me.dcM91c14)

            Me.dcM91c15 = New DataColumn("M91c15", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c15)

            Me.dcCalc_M91c16 = New DataColumn("Calc_M91c16", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M91c16)

            Me.dcM91c16 = New DataColumn("M91c16", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c16)

            Me.dcM91c17 = New DataColumn("M91c17", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c17)

            Me.dcM91c18 = New DataColumn("M91c18", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c18)

            Me.dcCalc_M91c19 = New DataColumn("Calc_M91c19", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M91c19)

            Me.dcM91c19 = New DataColumn("M91c19", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c19)

            Me.dcM91c20 = New DataColumn("M91c20", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c20)

            Me.dcM91c21 = New DataColumn("M91c21", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c21)

            Me.dcM91c22 = New DataColumn("M91c22", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c22)

            Me.dcM91c23 = New DataColumn("M91c23", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c23)

            Me.dcM91c24 = New DataColumn("M91c24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM91c24.MaxLength = 1
            MyBase.Columns.Add(Me.dcM91c24)

            Me.dcM91c25 = New DataColumn("M91c25", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c25)

            Me.dcM91c26 = New DataColumn("M91c26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM91c26.MaxLength = 1
            MyBase.Columns.Add(Me.dcM91c26)

            Me.dcM91c27_AA = New DataColumn("M91c27_AA", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c27_AA)

            Me.dcM91c27_MM = New DataColumn("M91c27_MM", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c27_MM)

            Me.dcM91c28_AAParz = New DataColumn("M91c28_AAParz", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c28_AAParz)

            Me.dcM91c28_MMParz = New DataColumn("M91c28_MMParz", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c28_MMParz)

            Me.dcM91c29 = New DataColumn("M91c29", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c29)

            Me.dcM91c30 = New DataColumn("M91c30", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c30)

            Me.dcM91c31 = New DataColumn("M91c31", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM91c31.MaxLength = 1
            MyBase.Columns.Add(Me.dcM91c31)

            Me.dcM91c32 = New DataColumn("M91c32", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c32)

            Me.dcM91c33 = New DataColumn("M91c33", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c33)

            Me.dcM91c34 = New DataColumn("M91c34", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c34)

            Me.dcCalc_M91c35 = New DataColumn("Calc_M91c35", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M91c35)

            Me.dcM91c35 = New DataColumn("M91c35", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c35)

            Me.dcCalc_M91c36 = New DataColumn("Calc_M91c36", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M91c36)

            Me.dcM91c36 = New DataColumn("M91c36", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c36)

            Me.dcM91c37 = New DataColumn("M91c37", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c37)

            Me.dcM91c38 = New DataColumn("M91c38", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c38)

            Me.dcM91c39 = New DataColumn("M91c39", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c39)

            Me.dcM91c40 = New DataColumn("M91c40", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM91c40)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false 
            Me.dcSys_Identity.AutoIncrement = True 
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false 
            MyBase.Columns.Add(Me.dcSys_NumDic)

            Me.Constraints.Add(New UniqueConstraint("Uqc740_682", New DataColumn() {dcChiavePadreDic,dcChiavePadreCustom,dcChiaveCustom,dcSys_NumArc,dcSys_Identity}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return Me.dcCalc_M
            End Get
        End Property

        Public ReadOnly Property M91c1Column() As DataColumn
            Get
                Return Me.dcM91c1
            End Get
        End Property

        Public ReadOnly Property M91c2Column() As DataColumn
            Get
                Return Me.dcM91c2
            End Get
        End Property

        Public ReadOnly Property M91c3_AACommColumn() As DataColumn
            Get
                Return Me.dcM91c3_AAComm
            End Get
        End Property

        Public ReadOnly Property M91c3_MMCommColumn() As DataColumn
            Get
                Return Me.dcM91c3_MMComm
            End Get
        End Property

        Public ReadOnly Property M91c4Column() As DataColumn
            Get
                Return Me.dcM91c4
            End Get
        End Property

        Public ReadOnly Property M91c5Column() As DataColumn
            Get
                Return Me.dcM91c5
            End Get
        End Property

        Public ReadOnly Property Flag_TfrNoRivColumn() As DataColumn
            Get
                Return Me.dcFlag_TfrNoRiv
            End Get
        End Property

        Public ReadOnly Property TfrNoRivColumn() As DataColumn
            Get
                Return Me.dcTfrNoRiv
            End Get
        End Property

        Public ReadOnly Property M91c6Column() As DataColumn
            Get
                Return Me.dcM91c6
            End Get
        End Property

        Public ReadOnly Property M91c7Column() As DataColumn
            Get
                Return Me.dcM91c7
            End Get
        End Property

        Public ReadOnly Property M91c8Column() As DataColumn
            Get
                Return Me.dcM91c8
            End Get
        End Property

        Public ReadOnly Property M91c9Column() As DataColumn
            Get
                Return Me.dcM91c9
            End Get
        End Property

        Public ReadOnly Property M91c10_AAColumn() As DataColumn
            Get
                Return Me.dcM91c10_AA
            End Get
        End Property

        Public ReadOnly Property M91c10_MMColumn() As DataColumn
            Get
                Return Me.dcM91c10_MM
            End Get
        End Property

        Public ReadOnly Property M91c11_AAParzColumn() As DataColumn
            Get
                Return Me.dcM91c11_AAParz
            End Get
        End Property

        Public ReadOnly Property M91c11_MMParzColumn() As DataColumn
            Get
                Return Me.dcM91c11_MMParz
            End Get
        End Property

        Public ReadOnly Property M91c12Column() As DataColumn
            Get
                Return Me.dcM91c12
            End Get
        End Property

        Public ReadOnly Property M91c13Column() As DataColumn
            Get
                Return Me.dcM91c13
            End Get
        End Property

        Public ReadOnly Property M91c14Column() As DataColumn
            Get
                Return Me.dcM91c14
            End Get
        End Property

        Public ReadOnly Property M91c15Column() As DataColumn
            Get
                Return Me.dcM91c15
            End Get
        End Property

        Public ReadOnly Property Calc_M91c16Column() As DataColumn
            Get
                Return Me.dcCalc_M91c16
            End Get
        End Property

        Public ReadOnly Property M91c16Column() As DataColumn
            Get
                Return Me.dcM91c16
            End Get
        End Property

        Public ReadOnly Property M91c17Column() As DataColumn
            Get
                Return Me.dcM91c17
            End Get
        End Property

        Public ReadOnly Property M91c18Column() As DataColumn
            Get
                Return Me.dcM91c18
            End Get
        End Property

        Public ReadOnly Property Calc_M91c19Column() As DataColumn
            Get
                Return Me.dcCalc_M91c19
            End Get
        End Property

        Public ReadOnly Property M91c19Column() As DataColumn
            Get
                Return Me.dcM91c19
            End Get
        End Property

        Public ReadOnly Property M91c20Column() As DataColumn
            Get
                Return Me.dcM91c20
            End Get
        End Property

        Public ReadOnly Property M91c21Column() As DataColumn
            Get
                Return Me.dcM91c21
            End Get
        End Property

        Public ReadOnly Property M91c22Column() As DataColumn
            Get
                Return Me.dcM91c22
            End Get
        End Property

        Public ReadOnly Property M91c23Column() As DataColumn
            Get
                Return Me.dcM91c23
            End Get
        End Property

        Public ReadOnly Property M91c24Column() As DataColumn
            Get
                Return Me.dcM91c24
            End Get
        End Property

        Public ReadOnly Property M91c25Column() As DataColumn
            Get
                Return Me.dcM91c25
            End Get
        End Property

        Public ReadOnly Property M91c26Column() As DataColumn
            Get
                Return Me.dcM91c26
            End Get
        End Property

        Public ReadOnly Property M91c27_AAColumn() As DataColumn
            Get
                Return Me.dcM91c27_AA
            End Get
        End Property

        Public ReadOnly Property M91c27_MMColumn() As DataColumn
            Get
                Return Me.dcM91c27_MM
            End Get
        End Property

        Public ReadOnly Property M91c28_AAParzColumn() As DataColumn
            Get
                Return Me.dcM91c28_AAParz
            End Get
        End Property

        Public ReadOnly Property M91c28_MMParzColumn() As DataColumn
            Get
                Return Me.dcM91c28_MMParz
            End Get
        End Property

        Public ReadOnly Property M91c29Column() As DataColumn
            Get
                Return Me.dcM91c29
            End Get
        End Property

        Public ReadOnly Property M91c30Column() As DataColumn
            Get
                Return Me.dcM91c30
            End Get
        End Property

        Public ReadOnly Property M91c31Column() As DataColumn
            Get
                Return Me.dcM91c31
            End Get
        End Property

        Public ReadOnly Property M91c32Column() As DataColumn
            Get
                Return Me.dcM91c32
            End Get
        End Property

        Public ReadOnly Property M91c33Column() As DataColumn
            Get
                Return Me.dcM91c33
            End Get
        End Property

        Public ReadOnly Property M91c34Column() As DataColumn
            Get
                Return Me.dcM91c34
            End Get
        End Property

        Public ReadOnly Property Calc_M91c35Column() As DataColumn
            Get
                Return Me.dcCalc_M91c35
            End Get
        End Property

        Public ReadOnly Property M91c35Column() As DataColumn
            Get
                Return Me.dcM91c35
            End Get
        End Property

        Public ReadOnly Property Calc_M91c36Column() As DataColumn
            Get
                Return Me.dcCalc_M91c36
            End Get
        End Property

        Public ReadOnly Property M91c36Column() As DataColumn
            Get
                Return Me.dcM91c36
            End Get
        End Property

        Public ReadOnly Property M91c37Column() As DataColumn
            Get
                Return Me.dcM91c37
            End Get
        End Property

        Public ReadOnly Property M91c38Column() As DataColumn
            Get
                Return Me.dcM91c38
            End Get
        End Property

        Public ReadOnly Property M91c39Column() As DataColumn
            Get
                Return Me.dcM91c39
            End Get
        End Property

        Public ReadOnly Property M91c40Column() As DataColumn
            Get
                Return Me.dcM91c40
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property


        'PROPRIETà
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_682Row
            Get
                Return CType(Me.Rows(index), _740_682Row)
            End Get
        End Property


        'Metodos - UTILITY methods 
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_682DataTable = CType(MyBase.Clone, _740_682DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_682Row() As _740_682Row
            Return CType(Me.NewRow, _740_682Row)
        End Function

        Public Sub Remove_740_682Row(ByVal row As _740_682Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_682Row(ByVal row As _740_682Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_682Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_682Row)
        End Function

        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_682Row
            Return CType(Me.Rows.Find(New Object () {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_682Row)
        End Function        
    End Class
    
    '.740_682Row 
    <DebuggerStepThrough()> _
    Public Class _740_682Row
        Inherits DataRowBase
        'Dichiaraciones - MEMBERS
        Private dt740_682 As _740_682DataTable
        
        'Constructors 
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_682 = CType(MyBase.Table, _740_682DataTable)
        End Sub

        'PROPRIETà
        Public Property FLAG() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.FLAGColumn), Me.dt740_682.FLAGColumn.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.FLAGColumn), value, Me.dt740_682.FLAGColumn.ColumnName)

            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.DatVarColumn), Me.dt740_682.DatVarColumn.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.DatVarColumn), value, Me.dt740_682.DatVarColumn.ColumnName)

            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.OraVarColumn), Me.dt740_682.OraVarColumn.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.OraVarColumn), value, Me.dt740_682.OraVarColumn.ColumnName)

            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.FlagEditColumn), Me.dt740_682.FlagEditColumn.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.FlagEditColumn), value, Me.dt740_682.FlagEditColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.ChiavePadreDicColumn), Me.dt740_682.ChiavePadreDicColumn.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.ChiavePadreDicColumn), value, Me.dt740_682.ChiavePadreDicColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.ChiavePadreCustomColumn), Me.dt740_682.ChiavePadreCustomColumn.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.ChiavePadreCustomColumn), value, Me.dt740_682.ChiavePadreCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.ChiaveCustomColumn), Me.dt740_682.ChiaveCustomColumn.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.ChiaveCustomColumn), value, Me.dt740_682.ChiaveCustomColumn.ColumnName)

            End Set
        End Property

        Public Property Calc_M() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.Calc_MColumn), Me.dt740_682.Calc_MColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.Calc_MColumn), value, Me.dt740_682.Calc_MColumn.ColumnName)
            End Set
        End Property

        Public Property M91c1() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.M91c1Column), Me.dt740_682.M91c1Column.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c1Column), value, Me.dt740_682.M91c1Column.ColumnName)

            End Set
        End Property

        Public Property M91c2() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.M91c2Column), Me.dt740_682.M91c2Column.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c2Column), value, Me.dt740_682.M91c2Column.ColumnName)

            End Set
        End Property

        Public Property M91c3_AAComm() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c3_AACommColumn), Me.dt740_682.M91c3_AACommColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c3_AACommColumn), value, Me.dt740_682.M91c3_AACommColumn.ColumnName)
            End Set
        End Property

        Public Property M91c3_MMComm() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c3_MMCommColumn), Me.dt740_682.M91c3_MMCommColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c3_MMCommColumn), value, Me.dt740_682.M91c3_MMCommColumn.ColumnName)
            End Set
        End Property

        Public Property M91c4() As Decimal
            Get
                Dim decTemp As Decimal
                decTemp = MyBase.GetFieldDec(MyBase.Item(Me.dt740_682.M91c4Column), Me.dt740_682.M91c4Column.ColumnName, False)
                Return decTemp
            End Get
            Set(value As Decimal)

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c4Column), value, Me.dt740_682.M91c4Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property M91c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim decTemp As Decimal
                decTemp = MyBase.GetFieldDec(MyBase.Item(Me.dt740_682.M91c4Column), Me.dt740_682.M91c4Column.ColumnName, bolNegative)
                Return decTemp
            End Get
        End Property

        Public Property M91c5() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.M91c5Column), Me.dt740_682.M91c5Column.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c5Column), value, Me.dt740_682.M91c5Column.ColumnName)

            End Set
        End Property

        Public Property Flag_TfrNoRiv() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.Flag_TfrNoRivColumn), Me.dt740_682.Flag_TfrNoRivColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.Flag_TfrNoRivColumn), value, Me.dt740_682.Flag_TfrNoRivColumn.ColumnName)
            End Set
        End Property

        Public Property TfrNoRiv() As Decimal
            Get
                Dim decTemp As Decimal
                decTemp = MyBase.GetFieldDec(MyBase.Item(Me.dt740_682.TfrNoRivColumn), Me.dt740_682.TfrNoRivColumn.ColumnName, False)
                Return decTemp
            End Get
            Set(value As Decimal)

                MyBase.SetField(MyBase.Item(Me.dt740_682.TfrNoRivColumn), value, Me.dt740_682.TfrNoRivColumn.ColumnName)

            End Set
        End Property

        Public ReadOnly Property TfrNoRiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim decTemp As Decimal
                decTemp = MyBase.GetFieldDec(MyBase.Item(Me.dt740_682.TfrNoRivColumn), Me.dt740_682.TfrNoRivColumn.ColumnName, bolNegative)
                Return decTemp
            End Get
        End Property

        Public Property M91c6() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c6Column), Me.dt740_682.M91c6Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c6Column), value, Me.dt740_682.M91c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c6(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c6Column), Me.dt740_682.M91c6Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c7() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c7Column), Me.dt740_682.M91c7Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c7Column), value, Me.dt740_682.M91c7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c7(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c7Column), Me.dt740_682.M91c7Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c8() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.M91c8Column), Me.dt740_682.M91c8Column.ColumnName)
                Return strTemp
            End Get
            Set(value As String)
                If value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M91c8 della tabella 740_682",value.ToString))
                    Exit Property
                End If

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c8Column), value, Me.dt740_682.M91c8Column.ColumnName)

            End Set
        End Property

        Public Property M91c9() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c9Column), Me.dt740_682.M91c9Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c9Column), value, Me.dt740_682.M91c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c9(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c9Column), Me.dt740_682.M91c9Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c10_AA() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c10_AAColumn), Me.dt740_682.M91c10_AAColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c10_AAColumn), value, Me.dt740_682.M91c10_AAColumn.ColumnName)
            End Set
        End Property

        Public Property M91c10_MM() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c10_MMColumn), Me.dt740_682.M91c10_MMColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c10_MMColumn), value, Me.dt740_682.M91c10_MMColumn.ColumnName)
            End Set
        End Property

        Public Property M91c11_AAParz() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c11_AAParzColumn), Me.dt740_682.M91c11_AAParzColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c11_AAParzColumn), value, Me.dt740_682.M91c11_AAParzColumn.ColumnName)
            End Set
        End Property

        Public Property M91c11_MMParz() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c11_MMParzColumn), Me.dt740_682.M91c11_MMParzColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c11_MMParzColumn), value, Me.dt740_682.M91c11_MMParzColumn.ColumnName)
            End Set
        End Property

        Public Property M91c12() As Decimal
            Get
                Dim decTemp As Decimal
                decTemp = MyBase.GetFieldDec(MyBase.Item(Me.dt740_682.M91c12Column), Me.dt740_682.M91c12Column.ColumnName, False)
                Return decTemp
            End Get
            Set(value As Decimal)

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c12Column), value, Me.dt740_682.M91c12Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property M91c12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim decTemp As Decimal
                decTemp = MyBase.GetFieldDec(MyBase.Item(Me.dt740_682.M91c12Column), Me.dt740_682.M91c12Column.ColumnName, bolNegative)
                Return decTemp
            End Get
        End Property

        Public Property M91c13() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c13Column), Me.dt740_682.M91c13Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c13Column), value, Me.dt740_682.M91c13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c13(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c13Column), Me.dt740_682.M91c13Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c14() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.M91c14Column), Me.dt740_682.M91c14Column.ColumnName)
                Return strTemp
            End Get
            Set(value As String)
                If value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M91c14 della tabella 740_682",value.ToString))
                    Exit Property
                End If

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c14Column), value, Me.dt740_682.M91c14Column.ColumnName)

            End Set
        End Property

        Public Property M91c15() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c15Column), Me.dt740_682.M91c15Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c15Column), value, Me.dt740_682.M91c15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c15(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c15Column), Me.dt740_682.M91c15Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property Calc_M91c16() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.Calc_M91c16Column), Me.dt740_682.Calc_M91c16Column.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.Calc_M91c16Column), value, Me.dt740_682.Calc_M91c16Column.ColumnName)
            End Set
        End Property

        Public Property M91c16() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c16Column), Me.dt740_682.M91c16Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c16Column), value, Me.dt740_682.M91c16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c16(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c16Column), Me.dt740_682.M91c16Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c17() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c17Column), Me.dt740_682.M91c17Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c17Column), value, Me.dt740_682.M91c17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c17(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c17Column), Me.dt740_682.M91c17Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c18() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c18Column), Me.dt740_682.M91c18Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c18Column), value, Me.dt740_682.M91c18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c18(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c18Column), Me.dt740_682.M91c18Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property Calc_M91c19() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.Calc_M91c19Column), Me.dt740_682.Calc_M91c19Column.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.Calc_M91c19Column), value, Me.dt740_682.Calc_M91c19Column.ColumnName)
            End Set
        End Property

        Public Property M91c19() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c19Column), Me.dt740_682.M91c19Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c19Column), value, Me.dt740_682.M91c19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c19(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c19Column), Me.dt740_682.M91c19Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c20() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c20Column), Me.dt740_682.M91c20Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c20Column), value, Me.dt740_682.M91c20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c20(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c20Column), Me.dt740_682.M91c20Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c21() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c21Column), Me.dt740_682.M91c21Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c21Column), value, Me.dt740_682.M91c21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c21(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c21Column), Me.dt740_682.M91c21Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c22() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c22Column), Me.dt740_682.M91c22Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c22Column), value, Me.dt740_682.M91c22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c22(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c22Column), Me.dt740_682.M91c22Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c23() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c23Column), Me.dt740_682.M91c23Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c23Column), value, Me.dt740_682.M91c23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c23(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c23Column), Me.dt740_682.M91c23Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c24() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.M91c24Column), Me.dt740_682.M91c24Column.ColumnName)
                Return strTemp
            End Get
            Set(value As String)
                If value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M91c24 della tabella 740_682",value.ToString))
                    Exit Property
                End If

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c24Column), value, Me.dt740_682.M91c24Column.ColumnName)

            End Set
        End Property

        Public Property M91c25() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c25Column), Me.dt740_682.M91c25Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c25Column), value, Me.dt740_682.M91c25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c25(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c25Column), Me.dt740_682.M91c25Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c26() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.M91c26Column), Me.dt740_682.M91c26Column.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c26Column), value, Me.dt740_682.M91c26Column.ColumnName)

            End Set
        End Property

        Public Property M91c27_AA() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c27_AAColumn), Me.dt740_682.M91c27_AAColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c27_AAColumn), value, Me.dt740_682.M91c27_AAColumn.ColumnName)
            End Set
        End Property

        Public Property M91c27_MM() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c27_MMColumn), Me.dt740_682.M91c27_MMColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c27_MMColumn), value, Me.dt740_682.M91c27_MMColumn.ColumnName)
            End Set
        End Property

        Public Property M91c28_AAParz() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c28_AAParzColumn), Me.dt740_682.M91c28_AAParzColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c28_AAParzColumn), value, Me.dt740_682.M91c28_AAParzColumn.ColumnName)
            End Set
        End Property

        Public Property M91c28_MMParz() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.M91c28_MMParzColumn), Me.dt740_682.M91c28_MMParzColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c28_MMParzColumn), value, Me.dt740_682.M91c28_MMParzColumn.ColumnName)
            End Set
        End Property

        Public Property M91c29() As Decimal
            Get
                Dim decTemp As Decimal
                decTemp = MyBase.GetFieldDec(MyBase.Item(Me.dt740_682.M91c29Column), Me.dt740_682.M91c29Column.ColumnName, False)
                Return decTemp
            End Get
            Set(value As Decimal)

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c29Column), value, Me.dt740_682.M91c29Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property M91c29(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim decTemp As Decimal
                decTemp = MyBase.GetFieldDec(MyBase.Item(Me.dt740_682.M91c29Column), Me.dt740_682.M91c29Column.ColumnName, bolNegative)
                Return decTemp
            End Get
        End Property

        Public Property M91c30() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c30Column), Me.dt740_682.M91c30Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c30Column), value, Me.dt740_682.M91c30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c30(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c30Column), Me.dt740_682.M91c30Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c31() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.M91c31Column), Me.dt740_682.M91c31Column.ColumnName)
                Return strTemp
            End Get
            Set(value As String)
                If value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M91c31 della tabella 740_682",value.ToString))
                    Exit Property
                End If

                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c31Column), value, Me.dt740_682.M91c31Column.ColumnName)

            End Set
        End Property

        Public Property M91c32() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c32Column), Me.dt740_682.M91c32Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c32Column), value, Me.dt740_682.M91c32Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c32(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c32Column), Me.dt740_682.M91c32Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c33() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c33Column), Me.dt740_682.M91c33Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c33Column), value, Me.dt740_682.M91c33Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c33(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c33Column), Me.dt740_682.M91c33Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c34() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c34Column), Me.dt740_682.M91c34Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c34Column), value, Me.dt740_682.M91c34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c34(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c34Column), Me.dt740_682.M91c34Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property Calc_M91c35() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.Calc_M91c35Column), Me.dt740_682.Calc_M91c35Column.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.Calc_M91c35Column), value, Me.dt740_682.Calc_M91c35Column.ColumnName)
            End Set
        End Property

        Public Property M91c35() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c35Column), Me.dt740_682.M91c35Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c35Column), value, Me.dt740_682.M91c35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c35(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c35Column), Me.dt740_682.M91c35Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property Calc_M91c36() As Short
            Get
                Dim intTemp As Short
                intTemp = MyBase.GetFieldShort(MyBase.Item(Me.dt740_682.Calc_M91c36Column), Me.dt740_682.Calc_M91c36Column.ColumnName)
                Return intTemp
            End Get
            Set(value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_682.Calc_M91c36Column), value, Me.dt740_682.Calc_M91c36Column.ColumnName)
            End Set
        End Property

        Public Property M91c36() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c36Column), Me.dt740_682.M91c36Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c36Column), value, Me.dt740_682.M91c36Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c36(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c36Column), Me.dt740_682.M91c36Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c37() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c37Column), Me.dt740_682.M91c37Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c37Column), value, Me.dt740_682.M91c37Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c37(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c37Column), Me.dt740_682.M91c37Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c38() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c38Column), Me.dt740_682.M91c38Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c38Column), value, Me.dt740_682.M91c38Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c38(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c38Column), Me.dt740_682.M91c38Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c39() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c39Column), Me.dt740_682.M91c39Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c39Column), value, Me.dt740_682.M91c39Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c39(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c39Column), Me.dt740_682.M91c39Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property M91c40() As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c40Column), Me.dt740_682.M91c40Column.ColumnName, False)
                Return lngTemp
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_682.M91c40Column), value, Me.dt740_682.M91c40Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M91c40(ByVal bolNegative As Boolean) As Long
            Get
                Dim lngTemp As Long
                lngTemp = MyBase.GetFieldlong(MyBase.Item(Me.dt740_682.M91c40Column), Me.dt740_682.M91c40Column.ColumnName, bolNegative)
                Return lngTemp
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim strTemp As String
                strTemp = MyBase.GetFieldString(MyBase.Item(Me.dt740_682.Sys_NumArcColumn), Me.dt740_682.Sys_NumArcColumn.ColumnName)
                Return strTemp
            End Get
            Set(value As String)

                MyBase.SetField(MyBase.Item(Me.dt740_682.Sys_NumArcColumn), value, Me.dt740_682.Sys_NumArcColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Dim intTemp As Int32
                intTemp = MyBase.GetFieldInt(MyBase.Item(Me.dt740_682.Sys_IdentityColumn), Me.dt740_682.Sys_IdentityColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Int32)

                MyBase.SetField(MyBase.Item(Me.dt740_682.Sys_IdentityColumn), value, Me.dt740_682.Sys_IdentityColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Dim intTemp As Int32
                intTemp = MyBase.GetFieldInt(MyBase.Item(Me.dt740_682.Sys_NumDicColumn), Me.dt740_682.Sys_NumDicColumn.ColumnName)
                Return intTemp
            End Get
            Set(value As Int32)

                MyBase.SetField(MyBase.Item(Me.dt740_682.Sys_NumDicColumn), value, Me.dt740_682.Sys_NumDicColumn.ColumnName)

            End Set
        End Property

    End Class
    
    
End Class
