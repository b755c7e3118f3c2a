Imports System.Drawing.Drawing2D
Imports CVC5

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm4MixColors
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Eighty-one PictureBox fields follow, from PB81 down to PB1. Each is declared Friend, so any
    ''' code in the same assembly can reach it. Each is also WithEvents, so any method in this class
    ''' with a Handles clause for one of them is wired to that control's events automatically.
    ''' Assigning a different PictureBox to such a field moves those handlers to the new control,
    ''' and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents PB81 As System.Windows.Forms.PictureBox
    Friend WithEvents PB80 As System.Windows.Forms.PictureBox
    Friend WithEvents PB79 As System.Windows.Forms.PictureBox
    Friend WithEvents PB78 As System.Windows.Forms.PictureBox
    Friend WithEvents PB77 As System.Windows.Forms.PictureBox
    Friend WithEvents PB76 As System.Windows.Forms.PictureBox
    Friend WithEvents PB75 As System.Windows.Forms.PictureBox
    Friend WithEvents PB74 As System.Windows.Forms.PictureBox
    Friend WithEvents PB73 As System.Windows.Forms.PictureBox
    Friend WithEvents PB72 As System.Windows.Forms.PictureBox
    Friend WithEvents PB71 As System.Windows.Forms.PictureBox
    Friend WithEvents PB70 As System.Windows.Forms.PictureBox
    Friend WithEvents PB69 As System.Windows.Forms.PictureBox
    Friend WithEvents PB68 As System.Windows.Forms.PictureBox
    Friend WithEvents PB67 As System.Windows.Forms.PictureBox
    Friend WithEvents PB66 As System.Windows.Forms.PictureBox
    Friend WithEvents PB65 As System.Windows.Forms.PictureBox
    Friend WithEvents PB64 As System.Windows.Forms.PictureBox
    Friend WithEvents PB63 As System.Windows.Forms.PictureBox
    Friend WithEvents PB62 As System.Windows.Forms.PictureBox
    Friend WithEvents PB61 As System.Windows.Forms.PictureBox
    Friend WithEvents PB60 As System.Windows.Forms.PictureBox
    Friend WithEvents PB59 As System.Windows.Forms.PictureBox
    Friend WithEvents PB58 As System.Windows.Forms.PictureBox
    Friend WithEvents PB57 As System.Windows.Forms.PictureBox
    Friend WithEvents PB56 As System.Windows.Forms.PictureBox
    Friend WithEvents PB55 As System.Windows.Forms.PictureBox
    Friend WithEvents PB54 As System.Windows.Forms.PictureBox
    Friend WithEvents PB53 As System.Windows.Forms.PictureBox
    Friend WithEvents PB52 As System.Windows.Forms.PictureBox
    Friend WithEvents PB51 As System.Windows.Forms.PictureBox
    Friend WithEvents PB50 As System.Windows.Forms.PictureBox
    Friend WithEvents PB49 As System.Windows.Forms.PictureBox
    Friend WithEvents PB48 As System.Windows.Forms.PictureBox
    Friend WithEvents PB47 As System.Windows.Forms.PictureBox
    Friend WithEvents PB46 As System.Windows.Forms.PictureBox
    Friend WithEvents PB45 As System.Windows.Forms.PictureBox
    Friend WithEvents PB44 As System.Windows.Forms.PictureBox
    Friend WithEvents PB43 As System.Windows.Forms.PictureBox
    Friend WithEvents PB42 As System.Windows.Forms.PictureBox
    Friend WithEvents PB41 As System.Windows.Forms.PictureBox
    Friend WithEvents PB40 As System.Windows.Forms.PictureBox
    Friend WithEvents PB39 As System.Windows.Forms.PictureBox
    Friend WithEvents PB38 As System.Windows.Forms.PictureBox
    Friend WithEvents PB37 As System.Windows.Forms.PictureBox
    Friend WithEvents PB36 As System.Windows.Forms.PictureBox
    Friend WithEvents PB35 As System.Windows.Forms.PictureBox
    Friend WithEvents PB34 As System.Windows.Forms.PictureBox
    Friend WithEvents PB33 As System.Windows.Forms.PictureBox
    Friend WithEvents PB32 As System.Windows.Forms.PictureBox
    Friend WithEvents PB31 As System.Windows.Forms.PictureBox
    Friend WithEvents PB30 As System.Windows.Forms.PictureBox
    Friend WithEvents PB29 As System.Windows.Forms.PictureBox
    Friend WithEvents PB28 As System.Windows.Forms.PictureBox
    Friend WithEvents PB27 As System.Windows.Forms.PictureBox
    Friend WithEvents PB26 As System.Windows.Forms.PictureBox
    Friend WithEvents PB25 As System.Windows.Forms.PictureBox
    Friend WithEvents PB24 As System.Windows.Forms.PictureBox
    Friend WithEvents PB23 As System.Windows.Forms.PictureBox
    Friend WithEvents PB22 As System.Windows.Forms.PictureBox
    Friend WithEvents PB21 As System.Windows.Forms.PictureBox
    Friend WithEvents PB20 As System.Windows.Forms.PictureBox
    Friend WithEvents PB19 As System.Windows.Forms.PictureBox
    Friend WithEvents PB18 As System.Windows.Forms.PictureBox
    Friend WithEvents PB17 As System.Windows.Forms.PictureBox
    Friend WithEvents PB16 As System.Windows.Forms.PictureBox
    Friend WithEvents PB15 As System.Windows.Forms.PictureBox
    Friend WithEvents PB14 As System.Windows.Forms.PictureBox
    Friend WithEvents PB13 As System.Windows.Forms.PictureBox
    Friend WithEvents PB12 As System.Windows.Forms.PictureBox
    Friend WithEvents PB11 As System.Windows.Forms.PictureBox
    Friend WithEvents PB10 As System.Windows.Forms.PictureBox
    Friend WithEvents PB9 As System.Windows.Forms.PictureBox
    Friend WithEvents PB8 As System.Windows.Forms.PictureBox
    Friend WithEvents PB7 As System.Windows.Forms.PictureBox
    Friend WithEvents PB6 As System.Windows.Forms.PictureBox
    Friend WithEvents PB5 As System.Windows.Forms.PictureBox
    Friend WithEvents PB4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The three pigment labels are declared like the picture boxes, Friend and WithEvents, so
    ''' other code in the assembly can read or update their text as well as this class.
    ''' </summary>
    Friend WithEvents lblPigm3 As System.Windows.Forms.Label
    Friend WithEvents lblPigm2 As System.Windows.Forms.Label
    Friend WithEvents lblPigm1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because ButtonOK is WithEvents, a method bound with Handles ButtonOK.Click follows whatever
    ''' Button the field currently holds, rather than one fixed control instance.
    ''' </summary>
    Friend WithEvents ButtonOK As System.Windows.Forms.Button

    ''' <summary>
    ''' Both fields are Private because they are declared with Dim at class level. Each starts as
    ''' Nothing until a value is assigned.
    ''' </summary>
    Dim stringaOsservatore, stringaIlluminante As String

    ''' <summary>
    ''' These two are compile-time constants, so their values are fixed into every use in this
    ''' class. Changing one means rebuilding the class.
    ''' </summary>
    Private Const Larghezza As Integer = 32
    ''' <summary>
    ''' Larghezza and Altezza are both Integer, so Larghezza * Altezza is computed in Integer
    ''' arithmetic and gives 704. The / operator still yields Double, so Larghezza / Altezza gives
    ''' about 1.4545, while integer division Larghezza \ Altezza gives 1.
    ''' </summary>
    Private Const Altezza As Integer = 22
    ''' <summary>
    ''' Patch is Private and typed with struct_Patch, which is resolved from this project or from
    ''' the imported CVC5 namespace. If struct_Patch is a Structure, the field holds a default
    ''' instance from construction and copies on assignment. If it is a Class, the field is Nothing
    ''' until assigned.
    ''' </summary>
    Private Patch As struct_Patch

    ''' <summary>
    ''' All four names in this statement are typed As String. They are Public so another form can
    ''' set them before this one is shown. Each is Nothing until assigned.
    ''' </summary>
    Public Pigm1, Pigm2, Pigm3, Pigm4 As String
    ''' <summary>
    ''' Dim at class level makes this field Private. A Boolean field starts as False, so it reads
    ''' False until something in this class sets it.
    ''' </summary>
    Dim INIZIO As Boolean

End Class
