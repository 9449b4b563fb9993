' Declares the application's startup form together with the controls it holds. Main starts the
' Windows Forms message loop with the form's default instance. The constructor builds the controls
' through InitializeComponent, and Dispose releases the component container on the managed path.
' Every control field is declared WithEvents, so handler methods can bind to it through Handles
' clauses. The kencg and kenna fields use the VB6 compatibility control-array types, which let one
' handler serve many numbered controls.
Imports Microsoft.VisualBasic.Compatibility.VB6
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Partial Class Frmgeojapan
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' STAThread is needed because Windows Forms relies on a single-threaded apartment for
    ''' COM-based features such as drag-and-drop. Application.Run blocks until the form closes.
    ''' My.Forms creates the default instance on first access, so the constructor runs here.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(My.Forms.Frmgeojapan)
    End Sub

    ''' <summary>
    ''' InitializeComponent creates the controls. Every field below stays Nothing until that call
    ''' returns, so any setup that touches them belongs after it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True when Dispose is called explicitly. It is False when the finalizer
        ' calls it, and then other managed objects may already be finalized, so the container is
        ' disposed only on the managed path.
        If Disposing Then
            ' components stays Nothing when the form holds no non-control components, so this
            ' check avoids a NullReferenceException.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths, outside the If. It disposes the child controls and
        ' releases the window handle.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles attach to these controls. Assigning a new
    ''' object to one of these fields moves its bound handlers to that object.
    ''' </summary>
    Public WithEvents ENDD As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents opcg As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_47 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_45 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_44 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_43 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_42 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_41 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_40 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_39 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_38 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_37 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_36 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_35 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_34 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_33 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_32 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_31 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_30 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_29 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_28 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_27 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_26 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_25 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_24 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_23 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_22 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_21 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_20 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_19 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_18 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_17 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_16 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_15 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_14 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_13 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_12 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_11 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_10 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_9 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_8 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_7 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_6 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_5 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_4 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_3 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_2 As System.Windows.Forms.PictureBox
    Public WithEvents _kencg_1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Declaration order has no effect, so _kencg_46 following _kencg_1 changes nothing.
    ''' </summary>
    Public WithEvents _kencg_46 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Controls registered in a compatibility array with SetIndex raise a single shared event.
    ''' Calling GetIndex on the sender returns the number that tells those controls apart.
    ''' </summary>
    Public WithEvents kencg As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents kenna As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    ''' <summary>
    ''' The keng fields are declared as standalone PictureBoxes rather than through kencg, so each
    ''' is reached by its own field name.
    ''' </summary>
    Public WithEvents keng9 As System.Windows.Forms.PictureBox
    Public WithEvents keng16 As System.Windows.Forms.PictureBox
    Public WithEvents keng15 As System.Windows.Forms.PictureBox
    Public WithEvents keng47 As System.Windows.Forms.PictureBox
    Public WithEvents keng13 As System.Windows.Forms.PictureBox
    Public WithEvents keng12 As System.Windows.Forms.PictureBox
    Public WithEvents keng11 As System.Windows.Forms.PictureBox
    Public WithEvents keng10 As System.Windows.Forms.PictureBox
    Public WithEvents keng14 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ComboBox1 and Label1 are single controls. Their events bind only through Handles clauses,
    ''' like the other WithEvents fields.
    ''' </summary>
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
#End Region
End Class
