Partial Public Class SQLDataDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_PlanVykonMesPracStlpec_DoplnDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_PlanVykonMesPracStlpec_DoplnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkutHod12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkutHod12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonPlan12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonPlan12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VykonSkut12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVykonSkut12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NazovPracoviskaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazovPracoviska
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_PlanVykonMesPracStlpec_DoplnRow
            Get
                Return CType(Me.Rows(index),V_PlanVykonMesPracStlpec_DoplnRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_PlanVykonMesPracStlpec_DoplnRow(ByVal row As V_PlanVykonMesPracStlpec_DoplnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_PlanVykonMesPracStlpec_DoplnRow( _
                    ByVal KodPlanPrac As Integer,  _
                    ByVal Rok As Integer,  _
                    ByVal KodPrac As Integer,  _
                    ByVal Sadzba As Decimal,  _
                    ByVal PriemPlanHodin As Decimal,  _
                    ByVal PlanMes01 As Integer,  _
                    ByVal PlanMes02 As Integer,  _
                    ByVal PlanMes03 As Integer,  _
                    ByVal PlanMes04 As Integer,  _
                    ByVal PlanMes05 As Integer,  _
                    ByVal PlanMes06 As Integer,  _
                    ByVal PlanMes07 As Integer,  _
                    ByVal PlanMes08 As Integer,  _
                    ByVal PlanMes09 As Integer,  _
                    ByVal PlanMes10 As Integer,  _
                    ByVal PlanMes11 As Integer,  _
                    ByVal PlanMes12 As Integer,  _
                    ByVal SkutHod01 As Decimal,  _
                    ByVal SkutHod02 As Decimal,  _
                    ByVal SkutHod03 As Decimal,  _
                    ByVal SkutHod04 As Decimal,  _
                    ByVal SkutHod05 As Decimal,  _
                    ByVal SkutHod06 As Decimal,  _
                    ByVal SkutHod07 As Decimal,  _
                    ByVal SkutHod08 As Decimal,  _
                    ByVal SkutHod09 As Decimal,  _
                    ByVal SkutHod10 As Decimal,  _
                    ByVal SkutHod11 As Decimal,  _
                    ByVal SkutHod12 As Decimal,  _
                    ByVal VykonPlan01 As Decimal,  _
                    ByVal VykonPlan02 As Decimal,  _
                    ByVal VykonPlan03 As Decimal,  _
                    ByVal VykonPlan04 As Decimal,  _
                    ByVal VykonPlan05 As Decimal,  _
                    ByVal VykonPlan06 As Decimal,  _
                    ByVal VykonPlan07 As Decimal,  _
                    ByVal VykonPlan08 As Decimal,  _
                    ByVal VykonPlan09 As Decimal,  _
                    ByVal VykonPlan10 As Decimal,  _
                    ByVal VykonPlan11 As Decimal,  _
                    ByVal VykonPlan12 As Decimal,  _
                    ByVal VykonSkut01 As Decimal,  _
                    ByVal VykonSkut02 As Decimal,  _
                    ByVal VykonSkut03 As Decimal,  _
                    ByVal VykonSkut04 As Decimal,  _
                    ByVal VykonSkut05 As Decimal,  _
                    ByVal VykonSkut06 As Decimal,  _
                    ByVal VykonSkut07 As Decimal,  _
                    ByVal VykonSkut08 As Decimal,  _
                    ByVal VykonSkut09 As Decimal,  _
                    ByVal VykonSkut10 As Decimal,  _
                    ByVal VykonSkut11 As Decimal,  _
                    ByVal VykonSkut12 As Decimal,  _
                    ByVal NazovPracoviska As String) As V_PlanVykonMesPracStlpec_DoplnRow
            Dim rowV_PlanVykonMesPracStlpec_DoplnRow As V_PlanVykonMesPracStlpec_DoplnRow = CType(Me.NewRow,V_PlanVykonMesPracStlpec_DoplnRow)
            Dim columnValuesArray() As Object = New Object() {KodPlanPrac, Rok, KodPrac, Sadzba, PriemPlanHodin, PlanMes01, PlanMes02, PlanMes03, PlanMes04, PlanMes05, PlanMes06, PlanMes07, PlanMes08, PlanMes09, PlanMes10, PlanMes11, PlanMes12, SkutHod01, SkutHod02, SkutHod03, SkutHod04, SkutHod05, SkutHod06, SkutHod07, SkutHod08, SkutHod09, SkutHod10, SkutHod11, SkutHod12, VykonPlan01, VykonPlan02, VykonPlan03, VykonPlan04, VykonPlan05, VykonPlan06, VykonPlan07, VykonPlan08, VykonPlan09, VykonPlan10, VykonPlan11, VykonPlan12, VykonSkut01, VykonSkut02, VykonSkut03, VykonSkut04, VykonSkut05, VykonSkut06, VykonSkut07, VykonSkut08, VykonSkut09, VykonSkut10, VykonSkut11, VykonSkut12, NazovPracoviska}
            rowV_PlanVykonMesPracStlpec_DoplnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_PlanVykonMesPracStlpec_DoplnRow)
            Return rowV_PlanVykonMesPracStlpec_DoplnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_PlanVykonMesPracStlpec_DoplnDataTable = CType(MyBase.Clone,V_PlanVykonMesPracStlpec_DoplnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_PlanVykonMesPracStlpec_DoplnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKodPlanPrac = MyBase.Columns("KodPlanPrac")
            Me.columnRok = MyBase.Columns("Rok")
            Me.columnKodPrac = MyBase.Columns("KodPrac")
            Me.columnSadzba = MyBase.Columns("Sadzba")
            Me.columnPriemPlanHodin = MyBase.Columns("PriemPlanHodin")
            Me.columnPlanMes01 = MyBase.Columns("PlanMes01")
            Me.columnPlanMes02 = MyBase.Columns("PlanMes02")
            Me.columnPlanMes03 = MyBase.Columns("PlanMes03")
            Me.columnPlanMes04 = MyBase.Columns("PlanMes04")
            Me.columnPlanMes05 = MyBase.Columns("PlanMes05")
            Me.columnPlanMes06 = MyBase.Columns("PlanMes06")
            Me.columnPlanMes07 = MyBase.Columns("PlanMes07")
            Me.columnPlanMes08 = MyBase.Columns("PlanMes08")
            Me.columnPlanMes09 = MyBase.Columns("PlanMes09")
            Me.columnPlanMes10 = MyBase.Columns("PlanMes10")
            Me.columnPlanMes11 = MyBase.Columns("PlanMes11")
            Me.columnPlanMes12 = MyBase.Columns("PlanMes12")
            Me.columnSkutHod01 = MyBase.Columns("SkutHod01")
            Me.columnSkutHod02 = MyBase.Columns("SkutHod02")
            Me.columnSkutHod03 = MyBase.Columns("SkutHod03")
            Me.columnSkutHod04 = MyBase.Columns("SkutHod04")
            Me.columnSkutHod05 = MyBase.Columns("SkutHod05")
            Me.columnSkutHod06 = MyBase.Columns("SkutHod06")
            Me.columnSkutHod07 = MyBase.Columns("SkutHod07")
            Me.columnSkutHod08 = MyBase.Columns("SkutHod08")
            Me.columnSkutHod09 = MyBase.Columns("SkutHod09")
            Me.columnSkutHod10 = MyBase.Columns("SkutHod10")
            Me.columnSkutHod11 = MyBase.Columns("SkutHod11")
            Me.columnSkutHod12 = MyBase.Columns("SkutHod12")
            Me.columnVykonPlan01 = MyBase.Columns("VykonPlan01")
            Me.columnVykonPlan02 = MyBase.Columns("VykonPlan02")
            Me.columnVykonPlan03 = MyBase.Columns("VykonPlan03")
            Me.columnVykonPlan04 = MyBase.Columns("VykonPlan04")
            Me.columnVykonPlan05 = MyBase.Columns("VykonPlan05")
            Me.columnVykonPlan06 = MyBase.Columns("VykonPlan06")
            Me.columnVykonPlan07 = MyBase.Columns("VykonPlan07")
            Me.columnVykonPlan08 = MyBase.Columns("VykonPlan08")
            Me.columnVykonPlan09 = MyBase.Columns("VykonPlan09")
            Me.columnVykonPlan10 = MyBase.Columns("VykonPlan10")
            Me.columnVykonPlan11 = MyBase.Columns("VykonPlan11")
            Me.columnVykonPlan12 = MyBase.Columns("VykonPlan12")
            Me.columnVykonSkut01 = MyBase.Columns("VykonSkut01")
            Me.columnVykonSkut02 = MyBase.Columns("VykonSkut02")
            Me.columnVykonSkut03 = MyBase.Columns("VykonSkut03")
            Me.columnVykonSkut04 = MyBase.Columns("VykonSkut04")
            Me.columnVykonSkut05 = MyBase.Columns("VykonSkut05")
            Me.columnVykonSkut06 = MyBase.Columns("VykonSkut06")
            Me.columnVykonSkut07 = MyBase.Columns("VykonSkut07")
            Me.columnVykonSkut08 = MyBase.Columns("VykonSkut08")
            Me.columnVykonSkut09 = MyBase.Columns("VykonSkut09")
            Me.columnVykonSkut10 = MyBase.Columns("VykonSkut10")
            Me.columnVykonSkut11 = MyBase.Columns("VykonSkut11")
            Me.columnVykonSkut12 = MyBase.Columns("VykonSkut12")
            Me.columnNazovPracoviska = MyBase.Columns("NazovPracoviska")
        End Sub
        
    End Class
    
End Class
