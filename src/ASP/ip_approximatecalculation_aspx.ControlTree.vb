Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    ''' <summary>
    ''' Shared by every instance of the page. FrameworkInitialize passes it to
    ''' SetStringResourcePointer so that CreateResourceBasedLiteralControl can read markup text from
    ''' that resource.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Shared by every instance. Each FrameworkInitialize call hands it to
    ''' AddWrappedFileDependencies.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control325(ByVal __ctrl As Control)
        Dim trSumRow As HtmlTableRow
        Dim trBillDetailRow As HtmlTableRow
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table style=""width: 100%; margin-top: 10px; height: 130px"">" & vbCrLf & "                    "))
        trSumRow = __BuildControltrSum()
        parser.AddParsedSubObject(trSumRow)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        trBillDetailRow = __BuildControltrBillDetail()
        parser.AddParsedSubObject(trBillDetailRow)
        ' The two numbers select an offset and length in the string resource set up in
        ' FrameworkInitialize. As a result, this closing markup is not written out in code.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81562, 1036, True))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlupPrint() As UpdatePanel
        Dim panel As UpdatePanel = New UpdatePanel()
        upPrint = panel
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control325))
        panel.ID = "upPrint"
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim pageForm As HtmlForm = New HtmlForm()
        form1 = pageForm
        pageForm.ID = "form1"
        Dim scriptManager As ScriptManager
        Dim loadProgress As UpdateProgress
        Dim mainPanel As UpdatePanel
        Dim partbillButton As HtmlInputButton, exportExcelButton As HtmlInputButton
        Dim printPanel As UpdatePanel
        Dim parser As IParserAccessor = pageForm
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManager = __BuildControlScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        loadProgress = __BuildControldivLoadMessage()
        parser.AddParsedSubObject(loadProgress)
        ' These divs are plain markup rather than server controls, so there is no field for them.
        ' They start hidden.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""divMessage"" class=""divLoadMessage"" style=""display: none"">" & vbCrLf & "    </div>" & vbCrLf & "    <div id=""divErrorMessage"" style=""display: none;"">" & vbCrLf & "    </div>" & vbCrLf & "    "))
        mainPanel = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(mainPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        partbillButton = __BuildControlbtnPartbill()
        parser.AddParsedSubObject(partbillButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        exportExcelButton = __BuildControlbtnExportExcel()
        parser.AddParsedSubObject(exportExcelButton)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "    <div title=""Summary & Detailed Print"" id=""divPrintPreview"" style=""display: none"">" & vbCrLf & "        "))
        printPanel = __BuildControlupPrint()
        parser.AddParsedSubObject(printPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <iframe id=""CallingPageDiv1"" style=""width: 700px; height: 600px; border: 0px; display: none"">" & vbCrLf & "    </iframe>" & vbCrLf & "    "))
        Return pageForm
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As ip_approximatecalculation_aspx)
        ' Event validation is switched off before any control is added, so posted arguments are
        ' not checked against what was rendered.
        __ctrl.EnableEventValidation = False
        InitializeCulture()
        Dim head As HtmlHead
        Dim pageForm As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        pageForm = __BuildControlform1()
        parser.AddParsedSubObject(pageForm)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' The same constant is returned for every instance. Nothing is computed at run time.
        Dim hashCode As Integer = -389037440
        Return hashCode
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
''' <summary>
''' The private constructor means this class is used only through its shared method.
''' </summary>
Friend Class FastObjectFactory_app_web_approximatecalculation_aspx_e82a4a1f

    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_ip_approximatecalculation_aspx() As Object
        ' Each call returns a new page, so a page instance is never reused. The result is typed as
        ' Object.
        Dim page As Object = New Global.ASP.ip_approximatecalculation_aspx()
        Return page
    End Function
End Class
End Namespace
