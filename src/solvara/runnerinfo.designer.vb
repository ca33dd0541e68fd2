Imports runExtended = DraviNia.EVVETIX.runExtended

Namespace solvara

<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://gws.galvatec.com/"),  _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class runnerinfo

    Inherits Global.System.Object

    Private exmField As String

    Private pstField As Integer

    Private stlField As Integer

    Private namField As String

    Private jkyField As String

    Private slkField As String

    Private imgField As String

    Private mlnField As String

    Private kenField As String

    Private trnField As String

    Private wgtField As String

    Private btmField As String

    Private hgdField As String

    Private lgdField As String

    Private colField As String

    Private genField As String

    Private wlpField As String

    Private sirField As String

    Private damField As String

    Private ownField As String

    Private ppsField As String

    Private pp1Field As String

    Private pp2Field As String

    Private pp3Field As String

    Private gdsField As String

    Private gd1Field As String

    Private gd2Field As String

    Private gd3Field As String

    Private ctkField As String

    Private cyrField As String

    Private cywField As String

    Private cypField As String

    Private cysField As String

    Private cyeField As String

    Private ptkField As String

    Private pyrField As String

    Private pywField As String

    Private pypField As String

    Private pysField As String

    Private pyeField As String

    Private nexField As Integer

    Private runField() As runExtended

    Public Property exm() As String
        Get
            Return Me.exmField
        End Get
        Set
            Me.exmField = value
        End Set
    End Property

    Public Property pst() As Integer
        Get
            Return Me.pstField
        End Get
        Set
            Me.pstField = value
        End Set
    End Property

    Public Property stl() As Integer
        Get
            Return Me.stlField
        End Get
        Set
            Me.stlField = value
        End Set
    End Property

    Public Property nam() As String
        Get
            Return Me.namField
        End Get
        Set
            Me.namField = value
        End Set
    End Property

    Public Property jky() As String
        Get
            Return Me.jkyField
        End Get
        Set
            Me.jkyField = value
        End Set
    End Property

    Public Property slk() As String
        Get
            Return Me.slkField
        End Get
        Set
            Me.slkField = value
        End Set
    End Property

    Public Property img() As String
        Get
            Return Me.imgField
        End Get
        Set
            Me.imgField = value
        End Set
    End Property

    Public Property mln() As String
        Get
            Return Me.mlnField
        End Get
        Set
            Me.mlnField = value
        End Set
    End Property

    Public Property ken() As String
        Get
            Return Me.kenField
        End Get
        Set
            Me.kenField = value
        End Set
    End Property

    Public Property trn() As String
        Get
            Return Me.trnField
        End Get
        Set
            Me.trnField = value
        End Set
    End Property

    Public Property wgt() As String
        Get
            Return Me.wgtField
        End Get
        Set
            Me.wgtField = value
        End Set
    End Property

    Public Property btm() As String
        Get
            Return Me.btmField
        End Get
        Set
            Me.btmField = value
        End Set
    End Property

    Public Property hgd() As String
        Get
            Return Me.hgdField
        End Get
        Set
            Me.hgdField = value
        End Set
    End Property

    Public Property lgd() As String
        Get
            Return Me.lgdField
        End Get
        Set
            Me.lgdField = value
        End Set
    End Property

    Public Property col() As String
        Get
            Return Me.colField
        End Get
        Set
            Me.colField = value
        End Set
    End Property

    Public Property gen() As String
        Get
            Return Me.genField
        End Get
        Set
            Me.genField = value
        End Set
    End Property

    Public Property wlp() As String
        Get
            Return Me.wlpField
        End Get
        Set
            Me.wlpField = value
        End Set
    End Property

    Public Property sir() As String
        Get
            Return Me.sirField
        End Get
        Set
            Me.sirField = value
        End Set
    End Property

    Public Property dam() As String
        Get
            Return Me.damField
        End Get
        Set
            Me.damField = value
        End Set
    End Property

    Public Property own() As String
        Get
            Return Me.ownField
        End Get
        Set
            Me.ownField = value
        End Set
    End Property

    Public Property pps() As String
        Get
            Return Me.ppsField
        End Get
        Set
            Me.ppsField = value
        End Set
    End Property

    Public Property pp1() As String
        Get
            Return Me.pp1Field
        End Get
        Set
            Me.pp1Field = value
        End Set
    End Property

    Public Property pp2() As String
        Get
            Return Me.pp2Field
        End Get
        Set
            Me.pp2Field = value
        End Set
    End Property

    Public Property pp3() As String
        Get
            Return Me.pp3Field
        End Get
        Set
            Me.pp3Field = value
        End Set
    End Property

    Public Property gds() As String
        Get
            Return Me.gdsField
        End Get
        Set
            Me.gdsField = value
        End Set
    End Property

    Public Property gd1() As String
        Get
            Return Me.gd1Field
        End Get
        Set
            Me.gd1Field = value
        End Set
    End Property

    Public Property gd2() As String
        Get
            Return Me.gd2Field
        End Get
        Set
            Me.gd2Field = value
        End Set
    End Property

    Public Property gd3() As String
        Get
            Return Me.gd3Field
        End Get
        Set
            Me.gd3Field = value
        End Set
    End Property

    Public Property ctk() As String
        Get
            Return Me.ctkField
        End Get
        Set
            Me.ctkField = value
        End Set
    End Property

    Public Property cyr() As String
        Get
            Return Me.cyrField
        End Get
        Set
            Me.cyrField = value
        End Set
    End Property

    Public Property cyw() As String
        Get
            Return Me.cywField
        End Get
        Set
            Me.cywField = value
        End Set
    End Property

    Public Property cyp() As String
        Get
            Return Me.cypField
        End Get
        Set
            Me.cypField = value
        End Set
    End Property

    Public Property cys() As String
        Get
            Return Me.cysField
        End Get
        Set
            Me.cysField = value
        End Set
    End Property

    Public Property cye() As String
        Get
            Return Me.cyeField
        End Get
        Set
            Me.cyeField = value
        End Set
    End Property

    Public Property ptk() As String
        Get
            Return Me.ptkField
        End Get
        Set
            Me.ptkField = value
        End Set
    End Property

    Public Property pyr() As String
        Get
            Return Me.pyrField
        End Get
        Set
            Me.pyrField = value
        End Set
    End Property

    Public Property pyw() As String
        Get
            Return Me.pywField
        End Get
        Set
            Me.pywField = value
        End Set
    End Property

    Public Property pyp() As String
        Get
            Return Me.pypField
        End Get
        Set
            Me.pypField = value
        End Set
    End Property

    Public Property pys() As String
        Get
            Return Me.pysField
        End Get
        Set
            Me.pysField = value
        End Set
    End Property

    Public Property pye() As String
        Get
            Return Me.pyeField
        End Get
        Set
            Me.pyeField = value
        End Set
    End Property

    Public Property nex() As Integer
        Get
            Return Me.nexField
        End Get
        Set
            Me.nexField = value
        End Set
    End Property

    Public Property run() As runExtended()
        Get
            Return Me.runField
        End Get
        Set
            Me.runField = value
        End Set
    End Property
End Class

End Namespace
