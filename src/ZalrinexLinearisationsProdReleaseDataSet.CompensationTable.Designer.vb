Partial Public Class ZalrinexLinearisationsProdReleaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompensationDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompensationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddCompensationRow(ByVal CompensationName As String, ByVal TableIssue As Integer, ByVal NumberOfPoints As Integer, ByVal TemperaturePoint1 As Double, ByVal TemperaturePoint2 As Double, ByVal TemperaturePoint3 As Double, ByVal TemperaturePoint4 As Double, ByVal TemperaturePoint5 As Double, ByVal TemperaturePoint6 As Double, ByVal TemperaturePoint7 As Double, ByVal TemperaturePoint8 As Double, ByVal TemperaturePoint9 As Double, ByVal TemperaturePoint10 As Double, ByVal NumberOfCompensations As Integer, ByVal Compensation1Temperature1 As Double, ByVal Compensation2Temperature1 As Double, ByVal Compensation3Temperature1 As Double, ByVal Compensation4Temperature1 As Double, ByVal Compensation5Temperature1 As Double, ByVal Compensation1Temperature2 As Double, ByVal Compensation2Temperature2 As Double, ByVal Compensation3Temperature2 As Double, ByVal Compensation4Temperature2 As Double, ByVal Compensation5Temperature2 As Double, ByVal Compensation1Temperature3 As Double, ByVal Compensation2Temperature3 As Double, ByVal Compensation3Temperature3 As Double, ByVal Compensation4Temperature3 As Double, ByVal Compensation5Temperature3 As Double, ByVal Compensation1Temperature4 As Double, ByVal Compensation2Temperature4 As Double, ByVal Compensation3Temperature4 As Double, ByVal Compensation4Temperature4 As Double, ByVal Compensation5Temperature4 As Double, ByVal Compensation1Temperature5 As Double, ByVal Compensation2Temperature5 As Double, ByVal Compensation3Temperature5 As Double, ByVal Compensation4Temperature5 As Double, ByVal Compensation5Temperature5 As Double, ByVal Compensation1Temperature6 As Double, ByVal Compensation2Temperature6 As Double, ByVal Compensation3Temperature6 As Double, ByVal Compensation4Temperature6 As Double, ByVal Compensation5Temperature6 As Double, ByVal Compensation1Temperature7 As Double, ByVal Compensation2Temperature7 As Double, ByVal Compensation3Temperature7 As Double, ByVal Compensation4Temperature7 As Double, ByVal Compensation5Temperature7 As Double, ByVal Compensation1Temperature8 As Double, ByVal Compensation2Temperature8 As Double, ByVal Compensation3Temperature8 As Double, ByVal Compensation4Temperature8 As Double, ByVal Compensation5Temperature8 As Double, ByVal Compensation1Temperature9 As Double, ByVal Compensation2Temperature9 As Double, ByVal Compensation3Temperature9 As Double, ByVal Compensation4Temperature9 As Double, ByVal Compensation5Temperature9 As Double, ByVal Compensation1Temperature10 As Double, ByVal Compensation2Temperature10 As Double, ByVal Compensation3Temperature10 As Double, ByVal Compensation4Temperature10 As Double, ByVal Compensation5Temperature10 As Double, ByVal UseIdealGasLaw As Integer) As CompensationRow
            Dim rowCompensationRow As CompensationRow = CType(Me.NewRow,CompensationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CompensationName, TableIssue, NumberOfPoints, TemperaturePoint1, TemperaturePoint2, TemperaturePoint3, TemperaturePoint4, TemperaturePoint5, TemperaturePoint6, TemperaturePoint7, TemperaturePoint8, TemperaturePoint9, TemperaturePoint10, NumberOfCompensations, Compensation1Temperature1, Compensation2Temperature1, Compensation3Temperature1, Compensation4Temperature1, Compensation5Temperature1, Compensation1Temperature2, Compensation2Temperature2, Compensation3Temperature2, Compensation4Temperature2, Compensation5Temperature2, Compensation1Temperature3, Compensation2Temperature3, Compensation3Temperature3, Compensation4Temperature3, Compensation5Temperature3, Compensation1Temperature4, Compensation2Temperature4, Compensation3Temperature4, Compensation4Temperature4, Compensation5Temperature4, Compensation1Temperature5, Compensation2Temperature5, Compensation3Temperature5, Compensation4Temperature5, Compensation5Temperature5, Compensation1Temperature6, Compensation2Temperature6, Compensation3Temperature6, Compensation4Temperature6, Compensation5Temperature6, Compensation1Temperature7, Compensation2Temperature7, Compensation3Temperature7, Compensation4Temperature7, Compensation5Temperature7, Compensation1Temperature8, Compensation2Temperature8, Compensation3Temperature8, Compensation4Temperature8, Compensation5Temperature8, Compensation1Temperature9, Compensation2Temperature9, Compensation3Temperature9, Compensation4Temperature9, Compensation5Temperature9, Compensation1Temperature10, Compensation2Temperature10, Compensation3Temperature10, Compensation4Temperature10, Compensation5Temperature10, UseIdealGasLaw}
            rowCompensationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompensationRow)
            Return rowCompensationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCompensationID(ByVal CompensationID As Integer) As CompensationRow
            Return CType(Me.Rows.Find(New Object() {CompensationID}),CompensationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompensationDataTable = CType(MyBase.Clone,CompensationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompensationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCompensationID = MyBase.Columns("CompensationID")
            Me.columnCompensationName = MyBase.Columns("CompensationName")
            Me.columnTableIssue = MyBase.Columns("TableIssue")
            Me.columnNumberOfPoints = MyBase.Columns("NumberOfPoints")
            Me.columnTemperaturePoint1 = MyBase.Columns("TemperaturePoint1")
            Me.columnTemperaturePoint2 = MyBase.Columns("TemperaturePoint2")
            Me.columnTemperaturePoint3 = MyBase.Columns("TemperaturePoint3")
            Me.columnTemperaturePoint4 = MyBase.Columns("TemperaturePoint4")
            Me.columnTemperaturePoint5 = MyBase.Columns("TemperaturePoint5")
            Me.columnTemperaturePoint6 = MyBase.Columns("TemperaturePoint6")
            Me.columnTemperaturePoint7 = MyBase.Columns("TemperaturePoint7")
            Me.columnTemperaturePoint8 = MyBase.Columns("TemperaturePoint8")
            Me.columnTemperaturePoint9 = MyBase.Columns("TemperaturePoint9")
            Me.columnTemperaturePoint10 = MyBase.Columns("TemperaturePoint10")
            Me.columnNumberOfCompensations = MyBase.Columns("NumberOfCompensations")
            Me.columnCompensation1Temperature1 = MyBase.Columns("Compensation1Temperature1")
            Me.columnCompensation2Temperature1 = MyBase.Columns("Compensation2Temperature1")
            Me.columnCompensation3Temperature1 = MyBase.Columns("Compensation3Temperature1")
            Me.columnCompensation4Temperature1 = MyBase.Columns("Compensation4Temperature1")
            Me.columnCompensation5Temperature1 = MyBase.Columns("Compensation5Temperature1")
            Me.columnCompensation1Temperature2 = MyBase.Columns("Compensation1Temperature2")
            Me.columnCompensation2Temperature2 = MyBase.Columns("Compensation2Temperature2")
            Me.columnCompensation3Temperature2 = MyBase.Columns("Compensation3Temperature2")
            Me.columnCompensation4Temperature2 = MyBase.Columns("Compensation4Temperature2")
            Me.columnCompensation5Temperature2 = MyBase.Columns("Compensation5Temperature2")
            Me.columnCompensation1Temperature3 = MyBase.Columns("Compensation1Temperature3")
            Me.columnCompensation2Temperature3 = MyBase.Columns("Compensation2Temperature3")
            Me.columnCompensation3Temperature3 = MyBase.Columns("Compensation3Temperature3")
            Me.columnCompensation4Temperature3 = MyBase.Columns("Compensation4Temperature3")
            Me.columnCompensation5Temperature3 = MyBase.Columns("Compensation5Temperature3")
            Me.columnCompensation1Temperature4 = MyBase.Columns("Compensation1Temperature4")
            Me.columnCompensation2Temperature4 = MyBase.Columns("Compensation2Temperature4")
            Me.columnCompensation3Temperature4 = MyBase.Columns("Compensation3Temperature4")
            Me.columnCompensation4Temperature4 = MyBase.Columns("Compensation4Temperature4")
            Me.columnCompensation5Temperature4 = MyBase.Columns("Compensation5Temperature4")
            Me.columnCompensation1Temperature5 = MyBase.Columns("Compensation1Temperature5")
            Me.columnCompensation2Temperature5 = MyBase.Columns("Compensation2Temperature5")
            Me.columnCompensation3Temperature5 = MyBase.Columns("Compensation3Temperature5")
            Me.columnCompensation4Temperature5 = MyBase.Columns("Compensation4Temperature5")
            Me.columnCompensation5Temperature5 = MyBase.Columns("Compensation5Temperature5")
            Me.columnCompensation1Temperature6 = MyBase.Columns("Compensation1Temperature6")
            Me.columnCompensation2Temperature6 = MyBase.Columns("Compensation2Temperature6")
            Me.columnCompensation3Temperature6 = MyBase.Columns("Compensation3Temperature6")
            Me.columnCompensation4Temperature6 = MyBase.Columns("Compensation4Temperature6")
            Me.columnCompensation5Temperature6 = MyBase.Columns("Compensation5Temperature6")
            Me.columnCompensation1Temperature7 = MyBase.Columns("Compensation1Temperature7")
            Me.columnCompensation2Temperature7 = MyBase.Columns("Compensation2Temperature7")
            Me.columnCompensation3Temperature7 = MyBase.Columns("Compensation3Temperature7")
            Me.columnCompensation4Temperature7 = MyBase.Columns("Compensation4Temperature7")
            Me.columnCompensation5Temperature7 = MyBase.Columns("Compensation5Temperature7")
            Me.columnCompensation1Temperature8 = MyBase.Columns("Compensation1Temperature8")
            Me.columnCompensation2Temperature8 = MyBase.Columns("Compensation2Temperature8")
            Me.columnCompensation3Temperature8 = MyBase.Columns("Compensation3Temperature8")
            Me.columnCompensation4Temperature8 = MyBase.Columns("Compensation4Temperature8")
            Me.columnCompensation5Temperature8 = MyBase.Columns("Compensation5Temperature8")
            Me.columnCompensation1Temperature9 = MyBase.Columns("Compensation1Temperature9")
            Me.columnCompensation2Temperature9 = MyBase.Columns("Compensation2Temperature9")
            Me.columnCompensation3Temperature9 = MyBase.Columns("Compensation3Temperature9")
            Me.columnCompensation4Temperature9 = MyBase.Columns("Compensation4Temperature9")
            Me.columnCompensation5Temperature9 = MyBase.Columns("Compensation5Temperature9")
            Me.columnCompensation1Temperature10 = MyBase.Columns("Compensation1Temperature10")
            Me.columnCompensation2Temperature10 = MyBase.Columns("Compensation2Temperature10")
            Me.columnCompensation3Temperature10 = MyBase.Columns("Compensation3Temperature10")
            Me.columnCompensation4Temperature10 = MyBase.Columns("Compensation4Temperature10")
            Me.columnCompensation5Temperature10 = MyBase.Columns("Compensation5Temperature10")
            Me.columnUseIdealGasLaw = MyBase.Columns("UseIdealGasLaw")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCompensationID = New Global.System.Data.DataColumn("CompensationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensationID)
            Me.columnCompensationName = New Global.System.Data.DataColumn("CompensationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensationName)
            Me.columnTableIssue = New Global.System.Data.DataColumn("TableIssue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableIssue)
            Me.columnNumberOfPoints = New Global.System.Data.DataColumn("NumberOfPoints", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfPoints)
            Me.columnTemperaturePoint1 = New Global.System.Data.DataColumn("TemperaturePoint1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint1)
            Me.columnTemperaturePoint2 = New Global.System.Data.DataColumn("TemperaturePoint2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint2)
            Me.columnTemperaturePoint3 = New Global.System.Data.DataColumn("TemperaturePoint3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint3)
            Me.columnTemperaturePoint4 = New Global.System.Data.DataColumn("TemperaturePoint4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint4)
            Me.columnTemperaturePoint5 = New Global.System.Data.DataColumn("TemperaturePoint5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint5)
            Me.columnTemperaturePoint6 = New Global.System.Data.DataColumn("TemperaturePoint6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint6)
            Me.columnTemperaturePoint7 = New Global.System.Data.DataColumn("TemperaturePoint7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint7)
            Me.columnTemperaturePoint8 = New Global.System.Data.DataColumn("TemperaturePoint8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint8)
            Me.columnTemperaturePoint9 = New Global.System.Data.DataColumn("TemperaturePoint9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint9)
            Me.columnTemperaturePoint10 = New Global.System.Data.DataColumn("TemperaturePoint10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturePoint10)
            Me.columnNumberOfCompensations = New Global.System.Data.DataColumn("NumberOfCompensations", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfCompensations)
            Me.columnCompensation1Temperature1 = New Global.System.Data.DataColumn("Compensation1Temperature1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature1)
            Me.columnCompensation2Temperature1 = New Global.System.Data.DataColumn("Compensation2Temperature1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature1)
            Me.columnCompensation3Temperature1 = New Global.System.Data.DataColumn("Compensation3Temperature1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature1)
            Me.columnCompensation4Temperature1 = New Global.System.Data.DataColumn("Compensation4Temperature1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature1)
            Me.columnCompensation5Temperature1 = New Global.System.Data.DataColumn("Compensation5Temperature1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature1)
            Me.columnCompensation1Temperature2 = New Global.System.Data.DataColumn("Compensation1Temperature2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature2)
            Me.columnCompensation2Temperature2 = New Global.System.Data.DataColumn("Compensation2Temperature2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature2)
            Me.columnCompensation3Temperature2 = New Global.System.Data.DataColumn("Compensation3Temperature2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature2)
            Me.columnCompensation4Temperature2 = New Global.System.Data.DataColumn("Compensation4Temperature2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature2)
            Me.columnCompensation5Temperature2 = New Global.System.Data.DataColumn("Compensation5Temperature2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature2)
            Me.columnCompensation1Temperature3 = New Global.System.Data.DataColumn("Compensation1Temperature3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature3)
            Me.columnCompensation2Temperature3 = New Global.System.Data.DataColumn("Compensation2Temperature3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature3)
            Me.columnCompensation3Temperature3 = New Global.System.Data.DataColumn("Compensation3Temperature3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature3)
            Me.columnCompensation4Temperature3 = New Global.System.Data.DataColumn("Compensation4Temperature3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature3)
            Me.columnCompensation5Temperature3 = New Global.System.Data.DataColumn("Compensation5Temperature3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature3)
            Me.columnCompensation1Temperature4 = New Global.System.Data.DataColumn("Compensation1Temperature4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature4)
            Me.columnCompensation2Temperature4 = New Global.System.Data.DataColumn("Compensation2Temperature4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature4)
            Me.columnCompensation3Temperature4 = New Global.System.Data.DataColumn("Compensation3Temperature4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature4)
            Me.columnCompensation4Temperature4 = New Global.System.Data.DataColumn("Compensation4Temperature4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature4)
            Me.columnCompensation5Temperature4 = New Global.System.Data.DataColumn("Compensation5Temperature4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature4)
            Me.columnCompensation1Temperature5 = New Global.System.Data.DataColumn("Compensation1Temperature5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature5)
            Me.columnCompensation2Temperature5 = New Global.System.Data.DataColumn("Compensation2Temperature5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature5)
            Me.columnCompensation3Temperature5 = New Global.System.Data.DataColumn("Compensation3Temperature5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature5)
            Me.columnCompensation4Temperature5 = New Global.System.Data.DataColumn("Compensation4Temperature5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature5)
            Me.columnCompensation5Temperature5 = New Global.System.Data.DataColumn("Compensation5Temperature5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature5)
            Me.columnCompensation1Temperature6 = New Global.System.Data.DataColumn("Compensation1Temperature6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature6)
            Me.columnCompensation2Temperature6 = New Global.System.Data.DataColumn("Compensation2Temperature6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature6)
            Me.columnCompensation3Temperature6 = New Global.System.Data.DataColumn("Compensation3Temperature6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature6)
            Me.columnCompensation4Temperature6 = New Global.System.Data.DataColumn("Compensation4Temperature6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature6)
            Me.columnCompensation5Temperature6 = New Global.System.Data.DataColumn("Compensation5Temperature6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature6)
            Me.columnCompensation1Temperature7 = New Global.System.Data.DataColumn("Compensation1Temperature7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature7)
            Me.columnCompensation2Temperature7 = New Global.System.Data.DataColumn("Compensation2Temperature7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature7)
            Me.columnCompensation3Temperature7 = New Global.System.Data.DataColumn("Compensation3Temperature7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature7)
            Me.columnCompensation4Temperature7 = New Global.System.Data.DataColumn("Compensation4Temperature7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature7)
            Me.columnCompensation5Temperature7 = New Global.System.Data.DataColumn("Compensation5Temperature7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature7)
            Me.columnCompensation1Temperature8 = New Global.System.Data.DataColumn("Compensation1Temperature8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature8)
            Me.columnCompensation2Temperature8 = New Global.System.Data.DataColumn("Compensation2Temperature8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature8)
            Me.columnCompensation3Temperature8 = New Global.System.Data.DataColumn("Compensation3Temperature8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature8)
            Me.columnCompensation4Temperature8 = New Global.System.Data.DataColumn("Compensation4Temperature8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature8)
            Me.columnCompensation5Temperature8 = New Global.System.Data.DataColumn("Compensation5Temperature8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature8)
            Me.columnCompensation1Temperature9 = New Global.System.Data.DataColumn("Compensation1Temperature9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature9)
            Me.columnCompensation2Temperature9 = New Global.System.Data.DataColumn("Compensation2Temperature9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature9)
            Me.columnCompensation3Temperature9 = New Global.System.Data.DataColumn("Compensation3Temperature9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature9)
            Me.columnCompensation4Temperature9 = New Global.System.Data.DataColumn("Compensation4Temperature9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature9)
            Me.columnCompensation5Temperature9 = New Global.System.Data.DataColumn("Compensation5Temperature9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature9)
            Me.columnCompensation1Temperature10 = New Global.System.Data.DataColumn("Compensation1Temperature10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation1Temperature10)
            Me.columnCompensation2Temperature10 = New Global.System.Data.DataColumn("Compensation2Temperature10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation2Temperature10)
            Me.columnCompensation3Temperature10 = New Global.System.Data.DataColumn("Compensation3Temperature10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation3Temperature10)
            Me.columnCompensation4Temperature10 = New Global.System.Data.DataColumn("Compensation4Temperature10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation4Temperature10)
            Me.columnCompensation5Temperature10 = New Global.System.Data.DataColumn("Compensation5Temperature10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensation5Temperature10)
            Me.columnUseIdealGasLaw = New Global.System.Data.DataColumn("UseIdealGasLaw", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseIdealGasLaw)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCompensationID}, true))
            Me.columnCompensationID.AutoIncrement = true
            Me.columnCompensationID.AutoIncrementSeed = -1
            Me.columnCompensationID.AutoIncrementStep = -1
            Me.columnCompensationID.AllowDBNull = false
            Me.columnCompensationID.Unique = true
            Me.columnCompensationName.MaxLength = 254
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCompensationRow() As CompensationRow
            Return CType(Me.NewRow,CompensationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompensationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompensationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompensationRowChanged(Me, New CompensationRowChangeEvent(CType(e.Row,CompensationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompensationRowChanging(Me, New CompensationRowChangeEvent(CType(e.Row,CompensationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompensationRowDeleted(Me, New CompensationRowChangeEvent(CType(e.Row,CompensationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompensationRowDeleting(Me, New CompensationRowChangeEvent(CType(e.Row,CompensationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCompensationRow(ByVal row As CompensationRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
