<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xMainForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.TblArtikliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MileNorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MileNor = New lorneTra.TecDoc.MileNor()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PROIZVID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_UVOZNIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TblArtikliTableAdapter = New lorneTra.TecDoc.MileNorTableAdapters.tblArtikliTableAdapter()
        Me.colART_TEKDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblArtikliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MileNorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MileNor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCC.DataSource = Me.TblArtikliBindingSource
        Me.GCC.Location = New System.Drawing.Point(12, 60)
        Me.GCC.MainView = Me.gView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(948, 449)
        Me.GCC.TabIndex = 0
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'TblArtikliBindingSource
        '
        Me.TblArtikliBindingSource.DataSource = Me.MileNorBindingSource
        Me.TblArtikliBindingSource.DataMember = "tblArtikli"
        '
        'MileNorBindingSource
        '
        Me.MileNorBindingSource.DataSource = Me.MileNor
        Me.MileNorBindingSource.Position = 0
        '
        'MileNor
        '
        Me.MileNor.DataSetName = "MileNor"
        Me.MileNor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gView
        '
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colART_SIFRA, Me.colART_NAZIV, Me.colART_JM, Me.colART_VRSTA, Me.colART_KATBR, Me.colART_GRUPA, Me.colART_PROIZVID, Me.colART_UVOZNIK, Me.colART_NAZIV2, Me.colART_TEKDOK})
        Me.gView.GridControl = Me.GCC
        Me.gView.Name = "gView"
        '
        'colART_SIFRA
        '
        Me.colART_SIFRA.Caption = "Šifra"
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.Visible = True
        Me.colART_SIFRA.VisibleIndex = 0
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "Naziv"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        '
        'colART_VRSTA
        '
        Me.colART_VRSTA.FieldName = "ART_VRSTA"
        Me.colART_VRSTA.Name = "colART_VRSTA"
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "Kataloški broj"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 2
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.Caption = "Grupa"
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.Visible = True
        Me.colART_GRUPA.VisibleIndex = 3
        '
        'colART_PROIZVID
        '
        Me.colART_PROIZVID.Caption = "Proizvođač"
        Me.colART_PROIZVID.FieldName = "ART_PROIZVID"
        Me.colART_PROIZVID.Name = "colART_PROIZVID"
        Me.colART_PROIZVID.Visible = True
        Me.colART_PROIZVID.VisibleIndex = 4
        '
        'colART_UVOZNIK
        '
        Me.colART_UVOZNIK.FieldName = "ART_UVOZNIK"
        Me.colART_UVOZNIK.Name = "colART_UVOZNIK"
        '
        'colART_NAZIV2
        '
        Me.colART_NAZIV2.FieldName = "ART_NAZIV2"
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.Visible = True
        Me.colART_NAZIV2.VisibleIndex = 5
        '
        'TblArtikliTableAdapter
        '
        Me.TblArtikliTableAdapter.ClearBeforeFill = True
        '
        'colART_TEKDOK
        '
        Me.colART_TEKDOK.Caption = "Tek DOK"
        Me.colART_TEKDOK.FieldName = "ART_TEKDOK"
        Me.colART_TEKDOK.Name = "colART_TEKDOK"
        Me.colART_TEKDOK.Visible = True
        Me.colART_TEKDOK.VisibleIndex = 6
        '
        'xMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 586)
        Me.Controls.Add(Me.GCC)
        Me.Name = "xMainForm"
        Me.Text = "lorneTra.TecDoc"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblArtikliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MileNorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MileNor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MileNorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MileNor As lorneTra.TecDoc.MileNor
    Friend WithEvents TblArtikliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblArtikliTableAdapter As lorneTra.TecDoc.MileNorTableAdapters.tblArtikliTableAdapter
    Friend WithEvents colART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_VRSTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_PROIZVID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_UVOZNIK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_TEKDOK As DevExpress.XtraGrid.Columns.GridColumn

End Class
