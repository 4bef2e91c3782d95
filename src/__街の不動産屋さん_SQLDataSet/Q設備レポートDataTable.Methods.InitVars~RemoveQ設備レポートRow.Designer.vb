Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q設備レポートDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q設備レポートRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column物件コード = MyBase.Columns("物件コード")
            Me.column設備１ = MyBase.Columns("設備１")
            Me.column設備２ = MyBase.Columns("設備２")
            Me.column設備３ = MyBase.Columns("設備３")
            Me.column設備４ = MyBase.Columns("設備４")
            Me.column設備５ = MyBase.Columns("設備５")
            Me.column設備６ = MyBase.Columns("設備６")
            Me.column設備７ = MyBase.Columns("設備７")
            Me.column設備８ = MyBase.Columns("設備８")
            Me.column設備９ = MyBase.Columns("設備９")
            Me.column設備１０ = MyBase.Columns("設備１０")
            Me.column設備１１ = MyBase.Columns("設備１１")
            Me.column設備１２ = MyBase.Columns("設備１２")
            Me.column設備１３ = MyBase.Columns("設備１３")
            Me.column設備１４ = MyBase.Columns("設備１４")
            Me.column設備１５ = MyBase.Columns("設備１５")
            Me.column設備１６ = MyBase.Columns("設備１６")
            Me.column設備１７ = MyBase.Columns("設備１７")
            Me.column設備１８ = MyBase.Columns("設備１８")
            Me.column設備１９ = MyBase.Columns("設備１９")
            Me.column設備２０ = MyBase.Columns("設備２０")
            Me.column設備２１ = MyBase.Columns("設備２１")
            Me.column設備２２ = MyBase.Columns("設備２２")
            Me.column設備２３ = MyBase.Columns("設備２３")
            Me.column設備２５ = MyBase.Columns("設備２５")
            Me.column設備２６ = MyBase.Columns("設備２６")
            Me.column設備２７ = MyBase.Columns("設備２７")
            Me.column設備２８ = MyBase.Columns("設備２８")
            Me.column設備２９ = MyBase.Columns("設備２９")
            Me.column設備３０ = MyBase.Columns("設備３０")
            Me.column設備１チェック = MyBase.Columns("設備１チェック")
            Me.column設備２チェック = MyBase.Columns("設備２チェック")
            Me.column設備３チェック = MyBase.Columns("設備３チェック")
            Me.column設備４チェック = MyBase.Columns("設備４チェック")
            Me.column設備５チェック = MyBase.Columns("設備５チェック")
            Me.column設備６チェック = MyBase.Columns("設備６チェック")
            Me.column設備７チェック = MyBase.Columns("設備７チェック")
            Me.column設備８チェック = MyBase.Columns("設備８チェック")
            Me.column設備９チェック = MyBase.Columns("設備９チェック")
            Me.column設備１０チェック = MyBase.Columns("設備１０チェック")
            Me.column設備１１チェック = MyBase.Columns("設備１１チェック")
            Me.column設備１２チェック = MyBase.Columns("設備１２チェック")
            Me.column設備１３チェック = MyBase.Columns("設備１３チェック")
            Me.column設備１４チェック = MyBase.Columns("設備１４チェック")
            Me.column設備１５チェック = MyBase.Columns("設備１５チェック")
            Me.column設備１６チェック = MyBase.Columns("設備１６チェック")
            Me.column設備１７チェック = MyBase.Columns("設備１７チェック")
            Me.column設備１８チェック = MyBase.Columns("設備１８チェック")
            Me.column設備１９チェック = MyBase.Columns("設備１９チェック")
            Me.column設備２０チェック = MyBase.Columns("設備２０チェック")
            Me.column設備２１チェック = MyBase.Columns("設備２１チェック")
            Me.column設備２２チェック = MyBase.Columns("設備２２チェック")
            Me.column設備２３チェック = MyBase.Columns("設備２３チェック")
            Me.column設備２４チェック = MyBase.Columns("設備２４チェック")
            Me.column設備２５チェック = MyBase.Columns("設備２５チェック")
            Me.column設備２６チェック = MyBase.Columns("設備２６チェック")
            Me.column設備２７チェック = MyBase.Columns("設備２７チェック")
            Me.column設備２８チェック = MyBase.Columns("設備２８チェック")
            Me.column設備２９チェック = MyBase.Columns("設備２９チェック")
            Me.column設備３０チェック = MyBase.Columns("設備３０チェック")
            Me.column設備表示１ = MyBase.Columns("設備表示１")
            Me.column設備表示２ = MyBase.Columns("設備表示２")
            Me.column設備表示３ = MyBase.Columns("設備表示３")
            Me.column設備表示４ = MyBase.Columns("設備表示４")
            Me.column設備表示５ = MyBase.Columns("設備表示５")
            Me.column設備表示６ = MyBase.Columns("設備表示６")
            Me.column設備表示７ = MyBase.Columns("設備表示７")
            Me.column設備表示８ = MyBase.Columns("設備表示８")
            Me.column設備表示９ = MyBase.Columns("設備表示９")
            Me.column設備表示１０ = MyBase.Columns("設備表示１０")
            Me.column設備表示１１ = MyBase.Columns("設備表示１１")
            Me.column設備表示１２ = MyBase.Columns("設備表示１２")
            Me.column設備表示１３ = MyBase.Columns("設備表示１３")
            Me.column設備表示１４ = MyBase.Columns("設備表示１４")
            Me.column設備表示１５ = MyBase.Columns("設備表示１５")
            Me.column設備表示１６ = MyBase.Columns("設備表示１６")
            Me.column設備表示１７ = MyBase.Columns("設備表示１７")
            Me.column設備表示１８ = MyBase.Columns("設備表示１８")
            Me.column設備表示１９ = MyBase.Columns("設備表示１９")
            Me.column設備表示２０ = MyBase.Columns("設備表示２０")
            Me.column設備表示２１ = MyBase.Columns("設備表示２１")
            Me.column設備表示２２ = MyBase.Columns("設備表示２２")
            Me.column設備表示２３ = MyBase.Columns("設備表示２３")
            Me.column設備表示２４ = MyBase.Columns("設備表示２４")
            Me.column設備表示２５ = MyBase.Columns("設備表示２５")
            Me.column設備表示２６ = MyBase.Columns("設備表示２６")
            Me.column設備表示２７ = MyBase.Columns("設備表示２７")
            Me.column設備表示２８ = MyBase.Columns("設備表示２８")
            Me.column設備表示２９ = MyBase.Columns("設備表示２９")
            Me.column設備表示３０ = MyBase.Columns("設備表示３０")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column物件コード = New Global.System.Data.DataColumn("物件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件コード)
            Me.column設備１ = New Global.System.Data.DataColumn("設備１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１)
            Me.column設備２ = New Global.System.Data.DataColumn("設備２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２)
            Me.column設備３ = New Global.System.Data.DataColumn("設備３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３)
            Me.column設備４ = New Global.System.Data.DataColumn("設備４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備４)
            Me.column設備５ = New Global.System.Data.DataColumn("設備５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備５)
            Me.column設備６ = New Global.System.Data.DataColumn("設備６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備６)
            Me.column設備７ = New Global.System.Data.DataColumn("設備７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備７)
            Me.column設備８ = New Global.System.Data.DataColumn("設備８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備８)
            Me.column設備９ = New Global.System.Data.DataColumn("設備９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備９)
            Me.column設備１０ = New Global.System.Data.DataColumn("設備１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１０)
            Me.column設備１１ = New Global.System.Data.DataColumn("設備１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１１)
            Me.column設備１２ = New Global.System.Data.DataColumn("設備１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１２)
            Me.column設備１３ = New Global.System.Data.DataColumn("設備１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１３)
            Me.column設備１４ = New Global.System.Data.DataColumn("設備１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１４)
            Me.column設備１５ = New Global.System.Data.DataColumn("設備１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１５)
            Me.column設備１６ = New Global.System.Data.DataColumn("設備１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１６)
            Me.column設備１７ = New Global.System.Data.DataColumn("設備１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１７)
            Me.column設備１８ = New Global.System.Data.DataColumn("設備１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１８)
            Me.column設備１９ = New Global.System.Data.DataColumn("設備１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１９)
            Me.column設備２０ = New Global.System.Data.DataColumn("設備２０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２０)
            Me.column設備２１ = New Global.System.Data.DataColumn("設備２１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２１)
            Me.column設備２２ = New Global.System.Data.DataColumn("設備２２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２２)
            Me.column設備２３ = New Global.System.Data.DataColumn("設備２３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２３)
            Me.column設備２５ = New Global.System.Data.DataColumn("設備２５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２５)
            Me.column設備２６ = New Global.System.Data.DataColumn("設備２６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２６)
            Me.column設備２７ = New Global.System.Data.DataColumn("設備２７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２７)
            Me.column設備２８ = New Global.System.Data.DataColumn("設備２８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２８)
            Me.column設備２９ = New Global.System.Data.DataColumn("設備２９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２９)
            Me.column設備３０ = New Global.System.Data.DataColumn("設備３０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３０)
            Me.column設備１チェック = New Global.System.Data.DataColumn("設備１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１チェック)
            Me.column設備２チェック = New Global.System.Data.DataColumn("設備２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２チェック)
            Me.column設備３チェック = New Global.System.Data.DataColumn("設備３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３チェック)
            Me.column設備４チェック = New Global.System.Data.DataColumn("設備４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備４チェック)
            Me.column設備５チェック = New Global.System.Data.DataColumn("設備５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備５チェック)
            Me.column設備６チェック = New Global.System.Data.DataColumn("設備６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備６チェック)
            Me.column設備７チェック = New Global.System.Data.DataColumn("設備７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備７チェック)
            Me.column設備８チェック = New Global.System.Data.DataColumn("設備８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備８チェック)
            Me.column設備９チェック = New Global.System.Data.DataColumn("設備９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備９チェック)
            Me.column設備１０チェック = New Global.System.Data.DataColumn("設備１０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１０チェック)
            Me.column設備１１チェック = New Global.System.Data.DataColumn("設備１１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１１チェック)
            Me.column設備１２チェック = New Global.System.Data.DataColumn("設備１２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１２チェック)
            Me.column設備１３チェック = New Global.System.Data.DataColumn("設備１３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１３チェック)
            Me.column設備１４チェック = New Global.System.Data.DataColumn("設備１４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１４チェック)
            Me.column設備１５チェック = New Global.System.Data.DataColumn("設備１５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１５チェック)
            Me.column設備１６チェック = New Global.System.Data.DataColumn("設備１６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１６チェック)
            Me.column設備１７チェック = New Global.System.Data.DataColumn("設備１７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１７チェック)
            Me.column設備１８チェック = New Global.System.Data.DataColumn("設備１８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１８チェック)
            Me.column設備１９チェック = New Global.System.Data.DataColumn("設備１９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１９チェック)
            Me.column設備２０チェック = New Global.System.Data.DataColumn("設備２０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２０チェック)
            Me.column設備２１チェック = New Global.System.Data.DataColumn("設備２１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２１チェック)
            Me.column設備２２チェック = New Global.System.Data.DataColumn("設備２２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２２チェック)
            Me.column設備２３チェック = New Global.System.Data.DataColumn("設備２３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２３チェック)
            Me.column設備２４チェック = New Global.System.Data.DataColumn("設備２４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２４チェック)
            Me.column設備２５チェック = New Global.System.Data.DataColumn("設備２５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２５チェック)
            Me.column設備２６チェック = New Global.System.Data.DataColumn("設備２６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２６チェック)
            Me.column設備２７チェック = New Global.System.Data.DataColumn("設備２７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２７チェック)
            Me.column設備２８チェック = New Global.System.Data.DataColumn("設備２８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２８チェック)
            Me.column設備２９チェック = New Global.System.Data.DataColumn("設備２９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２９チェック)
            Me.column設備３０チェック = New Global.System.Data.DataColumn("設備３０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３０チェック)
            Me.column設備表示１ = New Global.System.Data.DataColumn("設備表示１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１)
            Me.column設備表示２ = New Global.System.Data.DataColumn("設備表示２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２)
            Me.column設備表示３ = New Global.System.Data.DataColumn("設備表示３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示３)
            Me.column設備表示４ = New Global.System.Data.DataColumn("設備表示４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示４)
            Me.column設備表示５ = New Global.System.Data.DataColumn("設備表示５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示５)
            Me.column設備表示６ = New Global.System.Data.DataColumn("設備表示６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示６)
            Me.column設備表示７ = New Global.System.Data.DataColumn("設備表示７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示７)
            Me.column設備表示８ = New Global.System.Data.DataColumn("設備表示８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示８)
            Me.column設備表示９ = New Global.System.Data.DataColumn("設備表示９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示９)
            Me.column設備表示１０ = New Global.System.Data.DataColumn("設備表示１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１０)
            Me.column設備表示１１ = New Global.System.Data.DataColumn("設備表示１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１１)
            Me.column設備表示１２ = New Global.System.Data.DataColumn("設備表示１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１２)
            Me.column設備表示１３ = New Global.System.Data.DataColumn("設備表示１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１３)
            Me.column設備表示１４ = New Global.System.Data.DataColumn("設備表示１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１４)
            Me.column設備表示１５ = New Global.System.Data.DataColumn("設備表示１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１５)
            Me.column設備表示１６ = New Global.System.Data.DataColumn("設備表示１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１６)
            Me.column設備表示１７ = New Global.System.Data.DataColumn("設備表示１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１７)
            Me.column設備表示１８ = New Global.System.Data.DataColumn("設備表示１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１８)
            Me.column設備表示１９ = New Global.System.Data.DataColumn("設備表示１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１９)
            Me.column設備表示２０ = New Global.System.Data.DataColumn("設備表示２０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２０)
            Me.column設備表示２１ = New Global.System.Data.DataColumn("設備表示２１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２１)
            Me.column設備表示２２ = New Global.System.Data.DataColumn("設備表示２２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２２)
            Me.column設備表示２３ = New Global.System.Data.DataColumn("設備表示２３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２３)
            Me.column設備表示２４ = New Global.System.Data.DataColumn("設備表示２４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２４)
            Me.column設備表示２５ = New Global.System.Data.DataColumn("設備表示２５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２５)
            Me.column設備表示２６ = New Global.System.Data.DataColumn("設備表示２６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２６)
            Me.column設備表示２７ = New Global.System.Data.DataColumn("設備表示２７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２７)
            Me.column設備表示２８ = New Global.System.Data.DataColumn("設備表示２８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２８)
            Me.column設備表示２９ = New Global.System.Data.DataColumn("設備表示２９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２９)
            Me.column設備表示３０ = New Global.System.Data.DataColumn("設備表示３０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示３０)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column物件コード}, true))
            Me.column物件コード.AllowDBNull = false
            Me.column物件コード.Unique = true
            Me.column物件コード.MaxLength = 50
            Me.column設備１.MaxLength = 50
            Me.column設備２.MaxLength = 50
            Me.column設備３.MaxLength = 50
            Me.column設備４.MaxLength = 50
            Me.column設備５.MaxLength = 50
            Me.column設備６.MaxLength = 50
            Me.column設備７.MaxLength = 50
            Me.column設備８.MaxLength = 50
            Me.column設備９.MaxLength = 50
            Me.column設備１０.MaxLength = 50
            Me.column設備１１.MaxLength = 50
            Me.column設備１２.MaxLength = 50
            Me.column設備１３.MaxLength = 50
            Me.column設備１４.MaxLength = 50
            Me.column設備１５.MaxLength = 50
            Me.column設備１６.MaxLength = 50
            Me.column設備１７.MaxLength = 50
            Me.column設備１８.MaxLength = 50
            Me.column設備１９.MaxLength = 50
            Me.column設備２０.MaxLength = 50
            Me.column設備２１.MaxLength = 50
            Me.column設備２２.MaxLength = 50
            Me.column設備２３.MaxLength = 50
            Me.column設備２５.MaxLength = 50
            Me.column設備２６.MaxLength = 50
            Me.column設備２７.MaxLength = 50
            Me.column設備２８.MaxLength = 50
            Me.column設備２９.MaxLength = 50
            Me.column設備３０.MaxLength = 50
            Me.column設備表示１.ReadOnly = true
            Me.column設備表示１.MaxLength = 50
            Me.column設備表示２.ReadOnly = true
            Me.column設備表示２.MaxLength = 50
            Me.column設備表示３.ReadOnly = true
            Me.column設備表示３.MaxLength = 50
            Me.column設備表示４.ReadOnly = true
            Me.column設備表示４.MaxLength = 50
            Me.column設備表示５.ReadOnly = true
            Me.column設備表示５.MaxLength = 50
            Me.column設備表示６.ReadOnly = true
            Me.column設備表示６.MaxLength = 50
            Me.column設備表示７.ReadOnly = true
            Me.column設備表示７.MaxLength = 50
            Me.column設備表示８.ReadOnly = true
            Me.column設備表示８.MaxLength = 50
            Me.column設備表示９.ReadOnly = true
            Me.column設備表示９.MaxLength = 50
            Me.column設備表示１０.ReadOnly = true
            Me.column設備表示１０.MaxLength = 50
            Me.column設備表示１１.ReadOnly = true
            Me.column設備表示１１.MaxLength = 50
            Me.column設備表示１２.ReadOnly = true
            Me.column設備表示１２.MaxLength = 50
            Me.column設備表示１３.ReadOnly = true
            Me.column設備表示１３.MaxLength = 50
            Me.column設備表示１４.ReadOnly = true
            Me.column設備表示１４.MaxLength = 50
            Me.column設備表示１５.ReadOnly = true
            Me.column設備表示１５.MaxLength = 50
            Me.column設備表示１６.ReadOnly = true
            Me.column設備表示１６.MaxLength = 50
            Me.column設備表示１７.ReadOnly = true
            Me.column設備表示１７.MaxLength = 50
            Me.column設備表示１８.ReadOnly = true
            Me.column設備表示１８.MaxLength = 50
            Me.column設備表示１９.ReadOnly = true
            Me.column設備表示１９.MaxLength = 50
            Me.column設備表示２０.ReadOnly = true
            Me.column設備表示２０.MaxLength = 50
            Me.column設備表示２１.ReadOnly = true
            Me.column設備表示２１.MaxLength = 50
            Me.column設備表示２２.ReadOnly = true
            Me.column設備表示２２.MaxLength = 50
            Me.column設備表示２３.ReadOnly = true
            Me.column設備表示２３.MaxLength = 50
            Me.column設備表示２４.ReadOnly = true
            Me.column設備表示２４.MaxLength = 50
            Me.column設備表示２５.ReadOnly = true
            Me.column設備表示２５.MaxLength = 50
            Me.column設備表示２６.ReadOnly = true
            Me.column設備表示２６.MaxLength = 50
            Me.column設備表示２７.ReadOnly = true
            Me.column設備表示２７.MaxLength = 50
            Me.column設備表示２８.ReadOnly = true
            Me.column設備表示２８.MaxLength = 50
            Me.column設備表示２９.ReadOnly = true
            Me.column設備表示２９.MaxLength = 50
            Me.column設備表示３０.ReadOnly = true
            Me.column設備表示３０.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ設備レポートRow() As Q設備レポートRow
            Return CType(Me.NewRow,Q設備レポートRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q設備レポートRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q設備レポートRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q設備レポートRowChanged(Me, New Q設備レポートRowChangeEvent(CType(e.Row,Q設備レポートRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q設備レポートRowChanging(Me, New Q設備レポートRowChangeEvent(CType(e.Row,Q設備レポートRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q設備レポートRowDeleted(Me, New Q設備レポートRowChangeEvent(CType(e.Row,Q設備レポートRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q設備レポートRowDeleting(Me, New Q設備レポートRowChangeEvent(CType(e.Row,Q設備レポートRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ設備レポートRow(ByVal row As Q設備レポートRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
