' Stand-in for DevExpress.XtraGrid (not the vendor's library): only the members xMainForm uses.
' GridControl shows the rows of its DataSource in the visible columns of its MainView, ordered by
' VisibleIndex and headed by Caption (FieldName where there is none); a DataGridView does the drawing.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Linq
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False}
        Private initializing As Boolean
        Private source As Object

        Public Sub New()
            Controls.Add(grid)
        End Sub

        Public Property MainView As BaseView

        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                If Not initializing Then Bind()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Bind()
        End Sub

        ''' <summary>
        ''' Columns are built only here, when DataSource is set or EndInit runs, and every one is a
        ''' text column. DevExpress's GridControl also shows later changes to MainView or its
        ''' columns, and it edits each column according to its data type.
        ''' </summary>
        Private Sub Bind()
            grid.Columns.Clear()
            Dim view As GridView = TryCast(MainView, GridView)
            If view IsNot Nothing Then
                For Each column As GridColumn In view.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex)
                    grid.Columns.Add(New DataGridViewTextBoxColumn With {
                        .Name = column.Name,
                        .DataPropertyName = column.FieldName,
                        .HeaderText = If(String.IsNullOrEmpty(column.Caption), column.FieldName, column.Caption)})
                Next
            End If
            grid.DataSource = source
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Implements ISupportInitialize

        Public Property Name As String

        Public Property GridControl As GridControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridView
        Inherits BaseView

        Public ReadOnly Property Columns As New List(Of GridColumn)
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Public Property Caption As String
        Public Property FieldName As String
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer
    End Class

End Namespace
