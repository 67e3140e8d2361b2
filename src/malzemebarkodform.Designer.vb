Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing
Imports CALNEZA.Modulmain
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class malzemebarkodform
    Inherits DevExpress.XtraEditors.XtraForm

    'Bileşen tasarımcısı için gereklidir.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridControl1 = New GridControl()
        Me.GridView1 = New GridView()
        Me.GridColumn1 = New GridColumn()
        Me.RepositoryItemImageComboBox1 = New RepositoryItemImageComboBox()
        Me.GridColumn24 = New GridColumn()
        Me.GridColumn2 = New GridColumn()
        Me.GridColumn3 = New GridColumn()
        Me.GridColumn9 = New GridColumn()
        Me.GridColumn25 = New GridColumn()
        Me.GridColumn31 = New GridColumn()
        Me.GridColumn30 = New GridColumn()
        Me.GridColumn29 = New GridColumn()
        Me.GridColumn28 = New GridColumn()
        Me.GridColumn27 = New GridColumn()
        Me.GridColumn5 = New GridColumn()
        Me.RepositoryItemImageComboBox2 = New RepositoryItemImageComboBox()
        Me.GridColumn6 = New GridColumn()
        Me.GridColumn8 = New GridColumn()
        Me.RepositoryItemImageComboBox3 = New RepositoryItemImageComboBox()
        Me.GridColumn11 = New GridColumn()
        Me.GridColumn26 = New GridColumn()
        Me.RepositoryItemTextEdit3 = New RepositoryItemTextEdit()
        Me.stokref = New GridColumn()
        Me.GridColumn7 = New GridColumn()
        Me.GridColumn4 = New GridColumn()
        Me.RepositoryItemTextEdit1 = New RepositoryItemTextEdit()
        Me.GroupBox1 = New GroupBox()
        Me.SimpleButton2 = New SimpleButton()
        Me.SimpleButton1 = New SimpleButton()
        Me.Label6 = New Label()
        Me.ozkod = New ComboBoxEdit()
        Me.Label5 = New Label()
        Me.ozkod5 = New ComboBoxEdit()
        Me.Label4 = New Label()
        Me.ozkod4 = New ComboBoxEdit()
        Me.Label3 = New Label()
        Me.ozkod3 = New ComboBoxEdit()
        Me.Label2 = New Label()
        Me.ozkod2 = New ComboBoxEdit()
        Me.Label1 = New Label()
        Me.gruplist = New ComboBoxEdit()
        Me.yazadetex = New TextEdit()
        Me.Label7 = New Label()
        Me.SimpleButton5 = New SimpleButton()
        Me.GridColumn12 = New GridColumn()
        Me.SimpleButton6 = New SimpleButton()
        Me.BarManager1 = New BarManager(Me.components)
        Me.barDockControlTop = New BarDockControl()
        Me.barDockControlBottom = New BarDockControl()
        Me.barDockControlLeft = New BarDockControl()
        Me.barDockControlRight = New BarDockControl()
        Me.SimpleButton3 = New DropDownButton()
        Me.popupControlContainer2 = New PopupControlContainer()
        Me.SimpleButton7 = New SimpleButton()
        Me.Label8 = New Label()
        Me.barno = New TextEdit()
        Me.Label9 = New Label()
        Me.bartip = New ComboBoxEdit()
        Me.GridColumn13 = New GridColumn()
        Me.RepositoryItemImageComboBox4 = New RepositoryItemImageComboBox()
        Me.SplitContainerControl1 = New SplitContainerControl()
        Me.GridControl2 = New GridControl()
        Me.GridView2 = New GridView()
        Me.GridColumn16 = New GridColumn()
        Me.RepositoryItemImageComboBox5 = New RepositoryItemImageComboBox()
        Me.GridColumn17 = New GridColumn()
        Me.GridColumn18 = New GridColumn()
        Me.GridColumn19 = New GridColumn()
        Me.GridColumn20 = New GridColumn()
        Me.GridColumn21 = New GridColumn()
        Me.GridColumn22 = New GridColumn()
        Me.GridColumn23 = New GridColumn()
        Me.GridColumn32 = New GridColumn()
        Me.GridColumn33 = New GridColumn()
        Me.GridColumn34 = New GridColumn()
        Me.GridColumn35 = New GridColumn()
        Me.RepositoryItemImageComboBox6 = New RepositoryItemImageComboBox()
        Me.GridColumn36 = New GridColumn()
        Me.GridColumn37 = New GridColumn()
        Me.GridColumn38 = New GridColumn()
        Me.RepositoryItemImageComboBox7 = New RepositoryItemImageComboBox()
        Me.GridColumn39 = New GridColumn()
        Me.RepositoryItemImageComboBox8 = New RepositoryItemImageComboBox()
        Me.GridColumn42 = New GridColumn()
        Me.RepositoryItemTextEdit2 = New RepositoryItemTextEdit()
        Me.GridColumn43 = New GridColumn()
        Me.GridColumn44 = New GridColumn()
        Me.GridColumn45 = New GridColumn()
        Me.GridColumn46 = New GridColumn()
        Me.GridColumn47 = New GridColumn()
        Me.RepositoryItemTextEdit4 = New RepositoryItemTextEdit()
        Me.SimpleButton9 = New SimpleButton()
        Me.SimpleButton11 = New SimpleButton()
        Me.SimpleButton10 = New SimpleButton()
        Me.LabelControl17 = New LabelControl()
        Me.barkodtext = New TextEdit()
        Me.GridColumn49 = New GridColumn()
        Me.GridColumn50 = New GridColumn()
        Me.RepositoryItemTextEdit5 = New RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit6 = New RepositoryItemTextEdit()
        Me.SimpleButton13 = New SimpleButton()
        Me.RepositoryItemImageComboBox9 = New RepositoryItemImageComboBox()
        Me.ımageCollection1 = New ImageCollection(Me.components)
        Me.RepositoryItemCheckEdit1 = New RepositoryItemCheckEdit()
        Me.RepositoryItemImageEdit1 = New RepositoryItemImageEdit()
        Me.yukletimer = New Timer(Me.components)
        Me.SimpleButton14 = New SimpleButton()
        Me.GridColumn57 = New GridColumn()
        Me.RepositoryItemImageComboBox10 = New RepositoryItemImageComboBox()
        Me.ımageCollection2 = New ImageCollection(Me.components)
        Me.GridColumn58 = New GridColumn()
        Me.RepositoryItemImageComboBox11 = New RepositoryItemImageComboBox()
        Me.Bar1 = New Bar()
        Me.BarStaticItem11 = New BarStaticItem()
        Me.BarStaticItem5 = New BarStaticItem()
        Me.BarStaticItem6 = New BarStaticItem()
        Me.BarStaticItem7 = New BarStaticItem()
        Me.BarStaticItem8 = New BarStaticItem()
        Me.BarStaticItem9 = New BarStaticItem()
        Me.BarStaticItem1 = New BarStaticItem()
        Me.BarButtonItem30 = New BarButtonItem()
        Me.BarStaticItem2 = New BarStaticItem()
        Me.BarStaticItem3 = New BarStaticItem()
        Me.BarStaticItem4 = New BarStaticItem()
        Me.BarStaticItem10 = New BarStaticItem()
        Me.BarButtonItem1 = New BarButtonItem()
        Me.PopupMenu1 = New PopupMenu(Me.components)
        Me.BarSubItem1 = New BarSubItem()
        Me.BarButtonItem2 = New BarButtonItem()
        Me.BarButtonItem3 = New BarButtonItem()
        Me.Bar2 = New Bar()
        Me.BarSubItem2 = New BarSubItem()
        Me.BarButtonItem4 = New BarButtonItem()
        Me.BarButtonItem5 = New BarButtonItem()
        Me.BarEditItem1 = New BarEditItem()
        Me.RepositoryItemProgressBar1 = New RepositoryItemProgressBar()
        Me.GridColumn10 = New GridColumn()
        Me.GridColumn14 = New GridColumn()
        Me.RepositoryItemDateEdit1 = New RepositoryItemDateEdit()
        Me.RepositoryItemDateEdit2 = New RepositoryItemDateEdit()
        Me.yerlicombo = New ImageComboBoxEdit()
        Me.Label10 = New Label()
        Me.GridColumn15 = New GridColumn()
        Me.GridColumn40 = New GridColumn()
        Me.aramatex = New TextEdit()
        Me.LabelControl1 = New LabelControl()
        Me.GridColumn41 = New GridColumn()
        Me.GridColumn48 = New GridColumn()
        Me.GridColumn51 = New GridColumn()
        Me.GridColumn52 = New GridColumn()
        Me.RepositoryItemTextEdit7 = New RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit8 = New RepositoryItemTextEdit()
        Me.GridColumn53 = New GridColumn()
        Me.RepositoryItemImageComboBox12 = New RepositoryItemImageComboBox()
        Me.GridColumn54 = New GridColumn()
        Me.GridColumn55 = New GridColumn()
        Me.SimpleButton8 = New SimpleButton()
        Me.SimpleButton12 = New SimpleButton()
        Me.GridColumn56 = New GridColumn()
        Me.Label12 = New Label()
        Me.Label11 = New Label()
        Me.Label16 = New Label()
        Me.Label15 = New Label()
        Me.Label14 = New Label()
        Me.Label13 = New Label()
        Me.grupkodtex = New ComboBoxEdit()
        Me.ozkodtex5 = New ComboBoxEdit()
        Me.ozkodtex4 = New ComboBoxEdit()
        Me.ozkodtex3 = New ComboBoxEdit()
        Me.ozkodtex2 = New ComboBoxEdit()
        Me.ozkodtex = New ComboBoxEdit()
        Me.GridColumn59 = New GridColumn()
        Me.GridColumn60 = New GridColumn()
        Me.GridColumn61 = New GridColumn()
        Me.GridColumn62 = New GridColumn()
        Me.GridColumn64 = New GridColumn()
        Me.GridColumn63 = New GridColumn()
        Me.GridColumn65 = New GridColumn()
        Me.GridColumn66 = New GridColumn()
        Me.GridColumn67 = New GridColumn()
        Me.GridColumn68 = New GridColumn()
        Me.GridColumn69 = New GridColumn()
        Me.SimpleButton15 = New SimpleButton()
        Me.barolancek = New CheckEdit()
        Me.PopupMenu2 = New PopupMenu(Me.components)
        Me.BarButtonItem6 = New BarButtonItem()
        Me.BarButtonItem7 = New BarButtonItem()
        Me.DropDownButton1 = New DropDownButton()
        Me.GridColumn70 = New GridColumn()
        Me.SuspendLayout()
        Me.GridControl1.Dock = DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.RepositoryItems.AddRange(New RepositoryItem() {Me.RepositoryItemImageComboBox1, Me.RepositoryItemImageComboBox2, Me.RepositoryItemImageComboBox3, Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit1, Me.RepositoryItemImageComboBox4})
        Me.GridView1.Columns.AddRange(New GridColumn() {Me.GridColumn1, Me.GridColumn24, Me.GridColumn2, Me.GridColumn3, Me.GridColumn9, Me.GridColumn25, Me.GridColumn31, Me.GridColumn30, Me.GridColumn29, Me.GridColumn28, Me.GridColumn27, Me.GridColumn5, Me.GridColumn6, Me.GridColumn8, Me.GridColumn11, Me.GridColumn26, Me.stokref, Me.GridColumn7, Me.GridColumn4, Me.GridColumn12, Me.GridColumn13})
        Me.GroupBox1.Controls.AddRange(New Control() {Me.SimpleButton2, Me.SimpleButton1, Me.Label6, Me.ozkod, Me.Label5, Me.ozkod5, Me.Label4, Me.ozkod4, Me.Label3, Me.ozkod3, Me.Label2, Me.ozkod2, Me.Label1, Me.gruplist, Me.yazadetex, Me.Label7, Me.SimpleButton5, Me.SimpleButton6, Me.SimpleButton3, Me.SimpleButton9, Me.SimpleButton11, Me.SimpleButton10, Me.LabelControl17, Me.barkodtext, Me.SimpleButton13, Me.SimpleButton14, Me.yerlicombo, Me.Label10, Me.aramatex, Me.LabelControl1, Me.SimpleButton8, Me.SimpleButton12, Me.Label12, Me.Label11, Me.Label16, Me.Label15, Me.Label14, Me.Label13, Me.grupkodtex, Me.ozkodtex5, Me.ozkodtex4, Me.ozkodtex3, Me.ozkodtex2, Me.ozkodtex, Me.SimpleButton15, Me.barolancek, Me.DropDownButton1})
        Me.GroupBox1.Dock = DockStyle.Top
        Me.GroupBox1.Size = New Size(1060, 185)
        Me.GroupBox1.Text = "GroupBox1"
        Me.SimpleButton2.Location = New Point(8, 124)
        Me.SimpleButton2.Size = New Size(120, 23)
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SimpleButton1.Location = New Point(138, 124)
        Me.SimpleButton1.Size = New Size(120, 23)
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.Label6.Location = New Point(8, 16)
        Me.Label6.Text = "Label6"
        Me.ozkod.Location = New Point(8, 40)
        Me.Label5.Location = New Point(138, 16)
        Me.Label5.Text = "Label5"
        Me.ozkod5.Location = New Point(138, 40)
        Me.Label4.Location = New Point(268, 16)
        Me.Label4.Text = "Label4"
        Me.ozkod4.Location = New Point(268, 40)
        Me.Label3.Location = New Point(398, 16)
        Me.Label3.Text = "Label3"
        Me.ozkod3.Location = New Point(398, 40)
        Me.Label2.Location = New Point(528, 16)
        Me.Label2.Text = "Label2"
        Me.ozkod2.Location = New Point(528, 40)
        Me.Label1.Location = New Point(658, 16)
        Me.Label1.Text = "Label1"
        Me.gruplist.Location = New Point(658, 40)
        Me.yazadetex.Location = New Point(788, 40)
        Me.Label7.Location = New Point(788, 16)
        Me.Label7.Text = "Label7"
        Me.SimpleButton5.Location = New Point(268, 124)
        Me.SimpleButton5.Size = New Size(120, 23)
        Me.SimpleButton5.Text = "SimpleButton5"
        Me.SimpleButton6.Location = New Point(398, 124)
        Me.SimpleButton6.Size = New Size(120, 23)
        Me.SimpleButton6.Text = "SimpleButton6"
        Me.BarManager1.Bars.AddRange(New Bar() {Me.Bar1, Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.SetPopupContextMenu(Me.GridControl1, Me.PopupMenu1)
        Me.BarManager1.StatusBar = Me.Bar1
        Me.barDockControlTop.Dock = DockStyle.Top
        Me.barDockControlBottom.Dock = DockStyle.Bottom
        Me.barDockControlLeft.Dock = DockStyle.Left
        Me.barDockControlRight.Dock = DockStyle.Right
        Me.SimpleButton3.DropDownControl = Me.popupControlContainer2
        Me.SimpleButton3.Location = New Point(528, 124)
        Me.SimpleButton3.Size = New Size(120, 23)
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.popupControlContainer2.Controls.AddRange(New Control() {Me.SimpleButton7, Me.Label8, Me.barno, Me.Label9, Me.bartip})
        Me.popupControlContainer2.Size = New Size(240, 92)
        Me.SimpleButton7.Location = New Point(110, 64)
        Me.SimpleButton7.Size = New Size(120, 23)
        Me.SimpleButton7.Text = "SimpleButton7"
        Me.Label8.Location = New Point(8, 8)
        Me.Label8.Text = "Label8"
        Me.barno.Location = New Point(110, 8)
        Me.Label9.Location = New Point(8, 36)
        Me.Label9.Text = "Label9"
        Me.bartip.Location = New Point(110, 36)
        Me.SplitContainerControl1.Dock = DockStyle.Fill
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.GridControl2.Dock = DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.RepositoryItems.AddRange(New RepositoryItem() {Me.RepositoryItemImageComboBox5, Me.RepositoryItemImageComboBox6, Me.RepositoryItemImageComboBox7, Me.RepositoryItemImageComboBox8, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit4, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit6, Me.RepositoryItemImageComboBox9, Me.RepositoryItemCheckEdit1, Me.RepositoryItemImageEdit1, Me.RepositoryItemImageComboBox10, Me.RepositoryItemImageComboBox11, Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemTextEdit7, Me.RepositoryItemTextEdit8, Me.RepositoryItemImageComboBox12})
        Me.GridView2.Columns.AddRange(New GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn49, Me.GridColumn50, Me.GridColumn57, Me.GridColumn58, Me.GridColumn10, Me.GridColumn14, Me.GridColumn15, Me.GridColumn40, Me.GridColumn41, Me.GridColumn48, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn64, Me.GridColumn63, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70})
        Me.SimpleButton9.Location = New Point(658, 124)
        Me.SimpleButton9.Size = New Size(120, 23)
        Me.SimpleButton9.Text = "SimpleButton9"
        Me.SimpleButton11.Location = New Point(788, 124)
        Me.SimpleButton11.Size = New Size(120, 23)
        Me.SimpleButton11.Text = "SimpleButton11"
        Me.SimpleButton10.Location = New Point(918, 124)
        Me.SimpleButton10.Size = New Size(120, 23)
        Me.SimpleButton10.Text = "SimpleButton10"
        Me.LabelControl17.Location = New Point(788, 68)
        Me.LabelControl17.Text = "LabelControl17"
        Me.barkodtext.Location = New Point(788, 92)
        Me.SimpleButton13.Location = New Point(8, 152)
        Me.SimpleButton13.Size = New Size(120, 23)
        Me.SimpleButton13.Text = "SimpleButton13"
        Me.SimpleButton14.Location = New Point(138, 152)
        Me.SimpleButton14.Size = New Size(120, 23)
        Me.SimpleButton14.Text = "SimpleButton14"
        Me.Bar1.AddItems(New BarItem() {Me.BarStaticItem11, Me.BarStaticItem5, Me.BarStaticItem6, Me.BarStaticItem7, Me.BarStaticItem8, Me.BarStaticItem9, Me.BarStaticItem1, Me.BarButtonItem30, Me.BarStaticItem2, Me.BarStaticItem3, Me.BarStaticItem4, Me.BarStaticItem10, Me.BarButtonItem1})
        Me.BarStaticItem11.Caption = "BarStaticItem11"
        Me.BarStaticItem5.Caption = "BarStaticItem5"
        Me.BarStaticItem6.Caption = "BarStaticItem6"
        Me.BarStaticItem7.Caption = "BarStaticItem7"
        Me.BarStaticItem8.Caption = "BarStaticItem8"
        Me.BarStaticItem9.Caption = "BarStaticItem9"
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem3.Caption = "BarStaticItem3"
        Me.BarStaticItem4.Caption = "BarStaticItem4"
        Me.BarStaticItem10.Caption = "BarStaticItem10"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.PopupMenu1.AddItems(New BarItem() {Me.BarSubItem1})
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarSubItem1.AddItems(New BarItem() {Me.BarButtonItem2, Me.BarButtonItem3})
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.Bar2.AddItems(New BarItem() {Me.BarSubItem2, Me.BarEditItem1})
        Me.Bar2.DockStyle = BarDockStyle.Top
        Me.BarSubItem2.Caption = "BarSubItem2"
        Me.BarSubItem2.AddItems(New BarItem() {Me.BarButtonItem4, Me.BarButtonItem5})
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.yerlicombo.Location = New Point(918, 40)
        Me.Label10.Location = New Point(918, 16)
        Me.Label10.Text = "Label10"
        Me.aramatex.Location = New Point(918, 92)
        Me.LabelControl1.Location = New Point(918, 68)
        Me.LabelControl1.Text = "LabelControl1"
        Me.SimpleButton8.Location = New Point(268, 152)
        Me.SimpleButton8.Size = New Size(120, 23)
        Me.SimpleButton8.Text = "SimpleButton8"
        Me.SimpleButton12.Location = New Point(398, 152)
        Me.SimpleButton12.Size = New Size(120, 23)
        Me.SimpleButton12.Text = "SimpleButton12"
        Me.Label12.Location = New Point(8, 68)
        Me.Label12.Text = "Label12"
        Me.Label11.Location = New Point(138, 68)
        Me.Label11.Text = "Label11"
        Me.Label16.Location = New Point(268, 68)
        Me.Label16.Text = "Label16"
        Me.Label15.Location = New Point(398, 68)
        Me.Label15.Text = "Label15"
        Me.Label14.Location = New Point(528, 68)
        Me.Label14.Text = "Label14"
        Me.Label13.Location = New Point(658, 68)
        Me.Label13.Text = "Label13"
        Me.grupkodtex.Location = New Point(8, 92)
        Me.ozkodtex5.Location = New Point(138, 92)
        Me.ozkodtex4.Location = New Point(268, 92)
        Me.ozkodtex3.Location = New Point(398, 92)
        Me.ozkodtex2.Location = New Point(528, 92)
        Me.ozkodtex.Location = New Point(658, 92)
        Me.SimpleButton15.Location = New Point(528, 152)
        Me.SimpleButton15.Size = New Size(120, 23)
        Me.SimpleButton15.Text = "SimpleButton15"
        Me.barolancek.Location = New Point(788, 152)
        Me.barolancek.Text = "barolancek"
        Me.PopupMenu2.AddItems(New BarItem() {Me.BarButtonItem6, Me.BarButtonItem7})
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.DropDownButton1.DropDownControl = Me.PopupMenu2
        Me.DropDownButton1.Location = New Point(658, 152)
        Me.DropDownButton1.Size = New Size(120, 23)
        Me.DropDownButton1.Text = "DropDownButton1"
        Me.ClientSize = New Size(1060, 700)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Text = "malzemebarkodform"
        Me.ResumeLayout(False)
    End Sub


    ''' <summary>
    ''' The form designer owns these fields and rewrites this block when the form is edited. A
    ''' Handles clause binds to a field by name, so renaming or removing one here breaks that
    ''' handler at compile time. Because they are WithEvents, assigning another control to one of
    ''' them moves its Handles wiring to the new instance and detaches the old one.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents stokref As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ozkod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ozkod5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ozkod4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ozkod3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ozkod2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gruplist As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents yazadetex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' SimpleButton3 is a DropDownButton, not a SimpleButton, so it can show a drop-down. Code that
    ''' uses its drop-down members needs this type.
    ''' </summary>
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents popupControlContainer2 As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents barno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents bartip As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox4 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox5 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox6 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox7 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox8 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents barkodtext As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemImageComboBox9 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ımageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update controls
    ''' directly. Any slow work inside that handler freezes the form until it returns.
    ''' </summary>
    Friend WithEvents yukletimer As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox10 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ımageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox11 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem11 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem5 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem6 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem7 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem8 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem9 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem4 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem10 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    ''' <summary>
    ''' Unlike the other filter combos, yerlicombo is an ImageComboBoxEdit. Its EditValue is the
    ''' value of the chosen item, which need not match the text shown.
    ''' </summary>
    Friend WithEvents yerlicombo As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aramatex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox12 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents grupkodtex As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ozkodtex5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ozkodtex4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ozkodtex3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ozkodtex2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ozkodtex As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents barolancek As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn

End Class
