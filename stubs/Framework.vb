' Stand-in for the form framework that SampleCOMBO is written against: only the members it uses.

Namespace MicroFour.StrataFrame.Business
    Public MustInherit Class BusinessLayer
        Public Shared Property ConnectionString As String
        Public ReadOnly Property CurrentDataTable As New DataTable()

        Protected Sub FillDataTable(ByVal sql As String)
            Using adapter As New Npgsql.NpgsqlDataAdapter(sql, ConnectionString)
                adapter.Fill(CurrentDataTable)
            End Using
        End Sub
    End Class
End Namespace

Namespace MicroFour.StrataFrame.UI
    Public Enum ListPopulationType
        DropDown
    End Enum

    Public Class ListPopulationSettings
        Public Property BusinessObjectType As String
        Public ReadOnly Property DisplayFieldNames As New List(Of String)
        Public Property DropDownFormatString As String
        Public Property FormatString As String
        Public Property MethodToExecute As String
        Public Property ValueMember As String
    End Class
End Namespace

Namespace MicroFour.StrataFrame.UI.Windows.Forms
    Public Class StandardForm
        Inherits Form
        Public Property AutoDeleteMessage As String
        Public Property AutoDeleteTitle As String
        Public Property AutoSaveChangesMessage As String
        Public Property AutoSaveChangesTitle As String
        Public Property BrokenRulesAlertText As String
        Public Property BrokenRulesAlertTextAdditionalRows As String
        Public Property BrokenRulesAlertTitle As String
        Public Property ErrorProviderRequiredFieldDesc As String
    End Class

    Public Class Button
        Inherits Global.System.Windows.Forms.Button
        Public Property ParentContainer As ContainerControl
    End Class
End Namespace

Namespace MicroFour.StrataFrame.UI.Windows.Forms.JanusControls
    Public Class UIComboBox
        Inherits ComboBox
        Public Property BusinessObjectEvaluated As Boolean
        Public Property ParentContainer As ContainerControl
        Public Property PopulationDataSourceSettings As ListPopulationSettings
        Public Property PopulationType As ListPopulationType

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim settings = PopulationDataSourceSettings
            Dim bo = Activator.CreateInstance(ParentContainer.GetType().Assembly.GetType(settings.BusinessObjectType, True))
            For Each method In settings.MethodToExecute.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
                CallByName(bo, method, CallType.Method)
            Next
            Dim items As New DataTable()
            items.Columns.Add("Text")
            items.Columns.Add("Value", GetType(Object))
            For Each row As DataRow In bo.CurrentDataTable.Rows
                Dim values = settings.DisplayFieldNames.Select(Function(name) row(name)).ToArray()
                items.Rows.Add(String.Format(settings.FormatString, values), row(settings.ValueMember))
            Next
            DisplayMember = "Text"
            ValueMember = "Value"
            DataSource = items
        End Sub
    End Class
End Namespace
