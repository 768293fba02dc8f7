' Stand-in for the form framework's controls that Form1 uses: each is the Windows Forms class of its kind,
' with only the members that the form sets. The theme is a plain stand-in that renders nothing.
Namespace Global.MicroFour.StrataFrame.UI.Windows.Forms

    Public Class StandardForm
        Inherits System.Windows.Forms.Form
    End Class

    Public Class Button
        Inherits System.Windows.Forms.Button
        Public Property ParentContainer As Control
    End Class

    Public Class ThemedGroupBox
        Inherits System.Windows.Forms.GroupBox
        Implements ISupportInitialize
        Public Property ParentContainer As Control

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class MultiColumnItem
        Public Property Name As String
        Public Property Width As Integer
    End Class

    Public Enum ApplicationThemeName
        [Default]
    End Enum

    Public Class DefaultApplicationTheme
        Inherits Component
        Public Property SynchronizingObject As ISynchronizeInvoke
        Public Property Theme As ApplicationThemeName

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class ComboBox
        Inherits System.Windows.Forms.ComboBox
        Public Property BusinessObjectEvaluated As Boolean
        Public ReadOnly Property Columns As New List(Of MultiColumnItem)
        Public Property ParentContainer As Control
        Public Property PopulationDataSourceSettings As ListPopulationSettings
        Public Property PopulationType As ListPopulationType

        ' The list draws each item itself, in the columns that '|' parts in the DropDownFormatString.
        Public Property UseMultiColumns As Boolean
            Get
                Return DrawMode = DrawMode.OwnerDrawFixed
            End Get
            Set(ByVal value As Boolean)
                DrawMode = If(value, DrawMode.OwnerDrawFixed, DrawMode.Normal)
            End Set
        End Property

        ' Once the form shows the control, fills the list from the business object's method.
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If PopulationType <> ListPopulationType.Method Then Return
            Dim settings = PopulationDataSourceSettings
            Dim businessObject As BusinessObject = Activator.CreateInstance(FindForm().GetType().Assembly.GetType(settings.BusinessObjectType, True))
            CallByName(businessObject, settings.MethodToExecute.Split(";"c)(0), CallType.Method)
            Dim list As New DataTable
            list.Columns.Add("Text")
            list.Columns.Add("DropDown")
            list.Columns.Add("Value", GetType(Object))
            For Each row As DataRow In businessObject.CurrentDataTable.Rows
                Dim values = settings.DisplayFieldNames.Select(Function(name) row(name)).ToArray()
                list.Rows.Add(String.Format(settings.FormatString, values), String.Format(settings.DropDownFormatString, values), row(settings.ValueMember))
            Next
            DisplayMember = "Text"
            ValueMember = "Value"
            DataSource = list
        End Sub

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index < 0 Then Return
            Dim text As String = If((e.State And DrawItemState.ComboBoxEdit) <> 0, GetItemText(Items(e.Index)), Items(e.Index)("DropDown"))
            Dim left = e.Bounds.Left
            Dim parts = text.Split("|"c)
            For i = 0 To parts.Length - 1
                ' A column with no width of its own takes the rest of the row.
                Dim width = If(Columns(i).Width > 0, Columns(i).Width, e.Bounds.Right - left)
                TextRenderer.DrawText(e.Graphics, parts(i), e.Font, New Rectangle(left, e.Bounds.Top, width, e.Bounds.Height), e.ForeColor, TextFormatFlags.Left)
                left += width
            Next
        End Sub
    End Class
End Namespace
