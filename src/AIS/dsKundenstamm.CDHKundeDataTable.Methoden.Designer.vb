Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CDHKundeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CDHKundeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkn = MyBase.Columns("kn")
            Me.columnkm = MyBase.Columns("km")
            Me.columnkn1 = MyBase.Columns("kn1")
            Me.columnkn2 = MyBase.Columns("kn2")
            Me.columnkn3 = MyBase.Columns("kn3")
            Me.columnkst = MyBase.Columns("kst")
            Me.columnkpf = MyBase.Columns("kpf")
            Me.columnkplp = MyBase.Columns("kplp")
            Me.columnkpl = MyBase.Columns("kpl")
            Me.columnkip = MyBase.Columns("kip")
            Me.columnkor = MyBase.Columns("kor")
            Me.columnkco = MyBase.Columns("kco")
            Me.columnktf = MyBase.Columns("ktf")
            Me.columnktf2 = MyBase.Columns("ktf2")
            Me.columnkta = MyBase.Columns("kta")
            Me.columnktk = MyBase.Columns("ktk")
            Me.columnkmt = MyBase.Columns("kmt")
            Me.columnkbx = MyBase.Columns("kbx")
            Me.columnktx = MyBase.Columns("ktx")
            Me.columnktt = MyBase.Columns("ktt")
            Me.columnkag = MyBase.Columns("kag")
            Me.columnkmk = MyBase.Columns("kmk")
            Me.columnkmk2 = MyBase.Columns("kmk2")
            Me.columnkv1 = MyBase.Columns("kv1")
            Me.columnkv2 = MyBase.Columns("kv2")
            Me.columnkv3 = MyBase.Columns("kv3")
            Me.columnkb1 = MyBase.Columns("kb1")
            Me.columnkb2 = MyBase.Columns("kb2")
            Me.columnkld = MyBase.Columns("kld")
            Me.columnkin = MyBase.Columns("kin")
            Me.columnked = MyBase.Columns("ked")
            Me.columnkad = MyBase.Columns("kad")
            Me.columnkud = MyBase.Columns("kud")
            Me.columnkkd = MyBase.Columns("kkd")
            Me.columnktd = MyBase.Columns("ktd")
            Me.columnkbd = MyBase.Columns("kbd")
            Me.columnknd = MyBase.Columns("knd")
            Me.columnkbt = MyBase.Columns("kbt")
            Me.columnkbi = MyBase.Columns("kbi")
            Me.columnkbs = MyBase.Columns("kbs")
            Me.columnkto = MyBase.Columns("kto")
            Me.columnkgm = MyBase.Columns("kgm")
            Me.columnkka = MyBase.Columns("kka")
            Me.columnkss = MyBase.Columns("kss")
            Me.columnkkg = MyBase.Columns("kkg")
            Me.columnkko = MyBase.Columns("kko")
            Me.columnkbr = MyBase.Columns("kbr")
            Me.columnkge = MyBase.Columns("kge")
            Me.columnksk = MyBase.Columns("ksk")
            Me.columnkwn = MyBase.Columns("kwn")
            Me.columnkla = MyBase.Columns("kla")
            Me.columnkln = MyBase.Columns("kln")
            Me.columnkpg = MyBase.Columns("kpg")
            Me.columnkra = MyBase.Columns("kra")
            Me.columnkra2 = MyBase.Columns("kra2")
            Me.columnkzk = MyBase.Columns("kzk")
            Me.columnkvp = MyBase.Columns("kvp")
            Me.columnkvk = MyBase.Columns("kvk")
            Me.columnkva = MyBase.Columns("kva")
            Me.columnkus = MyBase.Columns("kus")
            Me.columnkkl = MyBase.Columns("kkl")
            Me.columnkzm = MyBase.Columns("kzm")
            Me.columnkbp = MyBase.Columns("kbp")
            Me.columnkbu = MyBase.Columns("kbu")
            Me.columnkm1 = MyBase.Columns("km1")
            Me.columnkm2 = MyBase.Columns("km2")
            Me.columnkm3 = MyBase.Columns("km3")
            Me.columnkdn = MyBase.Columns("kdn")
            Me.columnkfs = MyBase.Columns("kfs")
            Me.columnklz = MyBase.Columns("klz")
            Me.columnklzd = MyBase.Columns("klzd")
            Me.columnkms = MyBase.Columns("kms")
            Me.columnkui = MyBase.Columns("kui")
            Me.columnkkrd = MyBase.Columns("kkrd")
            Me.columnkkr = MyBase.Columns("kkr")
            Me.columnksa = MyBase.Columns("ksa")
            Me.columnkwa = MyBase.Columns("kwa")
            Me.columnkrk = MyBase.Columns("krk")
            Me.columnkkukt = MyBase.Columns("kkukt")
            Me.columnkkukz = MyBase.Columns("kkukz")
            Me.columnktext = MyBase.Columns("ktext")
            Me.columnkpor = MyBase.Columns("kpor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkn = New Global.System.Data.DataColumn("kn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkn)
            Me.columnkm = New Global.System.Data.DataColumn("km", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkm)
            Me.columnkn1 = New Global.System.Data.DataColumn("kn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkn1)
            Me.columnkn2 = New Global.System.Data.DataColumn("kn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkn2)
            Me.columnkn3 = New Global.System.Data.DataColumn("kn3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkn3)
            Me.columnkst = New Global.System.Data.DataColumn("kst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkst)
            Me.columnkpf = New Global.System.Data.DataColumn("kpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkpf)
            Me.columnkplp = New Global.System.Data.DataColumn("kplp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkplp)
            Me.columnkpl = New Global.System.Data.DataColumn("kpl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkpl)
            Me.columnkip = New Global.System.Data.DataColumn("kip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkip)
            Me.columnkor = New Global.System.Data.DataColumn("kor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkor)
            Me.columnkco = New Global.System.Data.DataColumn("kco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkco)
            Me.columnktf = New Global.System.Data.DataColumn("ktf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktf)
            Me.columnktf2 = New Global.System.Data.DataColumn("ktf2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktf2)
            Me.columnkta = New Global.System.Data.DataColumn("kta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkta)
            Me.columnktk = New Global.System.Data.DataColumn("ktk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktk)
            Me.columnkmt = New Global.System.Data.DataColumn("kmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkmt)
            Me.columnkbx = New Global.System.Data.DataColumn("kbx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkbx)
            Me.columnktx = New Global.System.Data.DataColumn("ktx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktx)
            Me.columnktt = New Global.System.Data.DataColumn("ktt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktt)
            Me.columnkag = New Global.System.Data.DataColumn("kag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkag)
            Me.columnkmk = New Global.System.Data.DataColumn("kmk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkmk)
            Me.columnkmk2 = New Global.System.Data.DataColumn("kmk2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkmk2)
            Me.columnkv1 = New Global.System.Data.DataColumn("kv1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkv1)
            Me.columnkv2 = New Global.System.Data.DataColumn("kv2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkv2)
            Me.columnkv3 = New Global.System.Data.DataColumn("kv3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkv3)
            Me.columnkb1 = New Global.System.Data.DataColumn("kb1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkb1)
            Me.columnkb2 = New Global.System.Data.DataColumn("kb2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkb2)
            Me.columnkld = New Global.System.Data.DataColumn("kld", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkld)
            Me.columnkin = New Global.System.Data.DataColumn("kin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkin)
            Me.columnked = New Global.System.Data.DataColumn("ked", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnked)
            Me.columnkad = New Global.System.Data.DataColumn("kad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkad)
            Me.columnkud = New Global.System.Data.DataColumn("kud", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkud)
            Me.columnkkd = New Global.System.Data.DataColumn("kkd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkkd)
            Me.columnktd = New Global.System.Data.DataColumn("ktd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktd)
            Me.columnkbd = New Global.System.Data.DataColumn("kbd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkbd)
            Me.columnknd = New Global.System.Data.DataColumn("knd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnknd)
            Me.columnkbt = New Global.System.Data.DataColumn("kbt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkbt)
            Me.columnkbi = New Global.System.Data.DataColumn("kbi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkbi)
            Me.columnkbs = New Global.System.Data.DataColumn("kbs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkbs)
            Me.columnkto = New Global.System.Data.DataColumn("kto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkto)
            Me.columnkgm = New Global.System.Data.DataColumn("kgm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkgm)
            Me.columnkka = New Global.System.Data.DataColumn("kka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkka)
            Me.columnkss = New Global.System.Data.DataColumn("kss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkss)
            Me.columnkkg = New Global.System.Data.DataColumn("kkg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkkg)
            Me.columnkko = New Global.System.Data.DataColumn("kko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkko)
            Me.columnkbr = New Global.System.Data.DataColumn("kbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkbr)
            Me.columnkge = New Global.System.Data.DataColumn("kge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkge)
            Me.columnksk = New Global.System.Data.DataColumn("ksk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnksk)
            Me.columnkwn = New Global.System.Data.DataColumn("kwn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkwn)
            Me.columnkla = New Global.System.Data.DataColumn("kla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkla)
            Me.columnkln = New Global.System.Data.DataColumn("kln", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkln)
            Me.columnkpg = New Global.System.Data.DataColumn("kpg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkpg)
            Me.columnkra = New Global.System.Data.DataColumn("kra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkra)
            Me.columnkra2 = New Global.System.Data.DataColumn("kra2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkra2)
            Me.columnkzk = New Global.System.Data.DataColumn("kzk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkzk)
            Me.columnkvp = New Global.System.Data.DataColumn("kvp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkvp)
            Me.columnkvk = New Global.System.Data.DataColumn("kvk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkvk)
            Me.columnkva = New Global.System.Data.DataColumn("kva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkva)
            Me.columnkus = New Global.System.Data.DataColumn("kus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkus)
            Me.columnkkl = New Global.System.Data.DataColumn("kkl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkkl)
            Me.columnkzm = New Global.System.Data.DataColumn("kzm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkzm)
            Me.columnkbp = New Global.System.Data.DataColumn("kbp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkbp)
            Me.columnkbu = New Global.System.Data.DataColumn("kbu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkbu)
            Me.columnkm1 = New Global.System.Data.DataColumn("km1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkm1)
            Me.columnkm2 = New Global.System.Data.DataColumn("km2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkm2)
            Me.columnkm3 = New Global.System.Data.DataColumn("km3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkm3)
            Me.columnkdn = New Global.System.Data.DataColumn("kdn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdn)
            Me.columnkfs = New Global.System.Data.DataColumn("kfs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkfs)
            Me.columnklz = New Global.System.Data.DataColumn("klz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklz)
            Me.columnklzd = New Global.System.Data.DataColumn("klzd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnklzd)
            Me.columnkms = New Global.System.Data.DataColumn("kms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkms)
            Me.columnkui = New Global.System.Data.DataColumn("kui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkui)
            Me.columnkkrd = New Global.System.Data.DataColumn("kkrd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkkrd)
            Me.columnkkr = New Global.System.Data.DataColumn("kkr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkkr)
            Me.columnksa = New Global.System.Data.DataColumn("ksa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnksa)
            Me.columnkwa = New Global.System.Data.DataColumn("kwa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkwa)
            Me.columnkrk = New Global.System.Data.DataColumn("krk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkrk)
            Me.columnkkukt = New Global.System.Data.DataColumn("kkukt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkkukt)
            Me.columnkkukz = New Global.System.Data.DataColumn("kkukz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkkukz)
            Me.columnktext = New Global.System.Data.DataColumn("ktext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktext)
            Me.columnkpor = New Global.System.Data.DataColumn("kpor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkpor)
            Me.columnkn.MaxLength = 8
            Me.columnkm.MaxLength = 10
            Me.columnkn1.Caption = "Name1"
            Me.columnkn1.MaxLength = 30
            Me.columnkn2.MaxLength = 30
            Me.columnkn3.MaxLength = 30
            Me.columnkst.MaxLength = 30
            Me.columnkpf.MaxLength = 10
            Me.columnkplp.MaxLength = 9
            Me.columnkpl.MaxLength = 9
            Me.columnkip.MaxLength = 10
            Me.columnkor.MaxLength = 30
            Me.columnkco.MaxLength = 30
            Me.columnktf.MaxLength = 20
            Me.columnktf2.MaxLength = 20
            Me.columnkta.MaxLength = 20
            Me.columnktk.MaxLength = 4
            Me.columnkmt.MaxLength = 20
            Me.columnkbx.MaxLength = 40
            Me.columnktx.MaxLength = 20
            Me.columnktt.MaxLength = 100
            Me.columnkag.MaxLength = 20
            Me.columnkmk.MaxLength = 8
            Me.columnkmk2.MaxLength = 8
            Me.columnkv1.MaxLength = 3
            Me.columnkv2.MaxLength = 3
            Me.columnkv3.MaxLength = 3
            Me.columnkb1.MaxLength = 60
            Me.columnkb2.MaxLength = 60
            Me.columnkin.MaxLength = 5
            Me.columnkto.MaxLength = 5
            Me.columnkgm.MaxLength = 8
            Me.columnkka.MaxLength = 2
            Me.columnkss.MaxLength = 2
            Me.columnkkg.MaxLength = 4
            Me.columnkko.MaxLength = 4
            Me.columnkbr.MaxLength = 5
            Me.columnkge.MaxLength = 5
            Me.columnkwn.MaxLength = 8
            Me.columnkla.MaxLength = 8
            Me.columnkln.MaxLength = 8
            Me.columnkvp.MaxLength = 2
            Me.columnkvk.MaxLength = 2
            Me.columnkva.MaxLength = 2
            Me.columnkus.MaxLength = 1
            Me.columnkzm.MaxLength = 1
            Me.columnkm1.MaxLength = 27
            Me.columnkm2.MaxLength = 8
            Me.columnkm3.MaxLength = 10
            Me.columnkdn.MaxLength = 8
            Me.columnkms.MaxLength = 1
            Me.columnkui.MaxLength = 14
            Me.columnkkr.MaxLength = 10
            Me.columnksa.MaxLength = 1
            Me.columnkwa.MaxLength = 3
            Me.columnkkukz.MaxLength = 1
            Me.columnktext.MaxLength = 2147483647
            Me.columnkpor.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCDHKundeRow() As CDHKundeRow
            Return CType(Me.NewRow,CDHKundeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CDHKundeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CDHKundeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CDHKundeRowChanged(Me, New CDHKundeRowChangeEvent(CType(e.Row,CDHKundeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CDHKundeRowChanging(Me, New CDHKundeRowChangeEvent(CType(e.Row,CDHKundeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CDHKundeRowDeleted(Me, New CDHKundeRowChangeEvent(CType(e.Row,CDHKundeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CDHKundeRowDeleting(Me, New CDHKundeRowChangeEvent(CType(e.Row,CDHKundeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCDHKundeRow(ByVal row As CDHKundeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsKundenstamm = New dsKundenstamm()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CDHKundeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Kunden_PBRDataTable
        Inherits Global.System.Data.TypedTableBase(Of Kunden_PBRRow)
        
        Private columnKPKDN As Global.System.Data.DataColumn
        
        Private columnKPPBR As Global.System.Data.DataColumn
        
        Private columnPBBEZ As Global.System.Data.DataColumn
        
        Private columnKPWERBEKZ As Global.System.Data.DataColumn
        
        Private columnWKBEZ As Global.System.Data.DataColumn
        
        Private columnKPANSPR As Global.System.Data.DataColumn
        
        Private columnKPTELNR As Global.System.Data.DataColumn
        
        Private columnKPFAXNR As Global.System.Data.DataColumn
        
        Private columnKPVBN As Global.System.Data.DataColumn
        
        Private columnKPVBNMGL As Global.System.Data.DataColumn
        
        Private columnVBNAM As Global.System.Data.DataColumn
        
        Private columnKPKDNGRP As Global.System.Data.DataColumn
        
        Private columnKGBEZ As Global.System.Data.DataColumn
        
        Private columnKPPRIO As Global.System.Data.DataColumn
        
        Private columnKPSOPO As Global.System.Data.DataColumn
        
        Private columnKPPRL As Global.System.Data.DataColumn
        
        Private columnKPWAE As Global.System.Data.DataColumn
        
        Private columnKPRABATT As Global.System.Data.DataColumn
        
        Private columnKPZBD As Global.System.Data.DataColumn
        
        Private columnZBBEZ As Global.System.Data.DataColumn
        
        Private columnKPVALUTA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kunden_PBR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPKDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPKDN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KPPBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPPBR
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kunden_PBRRowChanging As Kunden_PBRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kunden_PBRRowChanged As Kunden_PBRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kunden_PBRRowDeleting As Kunden_PBRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Kunden_PBRRowDeleted As Kunden_PBRRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
