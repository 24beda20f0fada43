Imports System.Media

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles clauses receive events from these controls,
    ''' and assigning a new control to any of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents CB09 As System.Windows.Forms.ComboBox
    Friend WithEvents LB10 As System.Windows.Forms.Label
    Friend WithEvents CB10 As System.Windows.Forms.ComboBox
    Friend WithEvents LB11 As System.Windows.Forms.Label
    Friend WithEvents CB11 As System.Windows.Forms.ComboBox
    Friend WithEvents LB12 As System.Windows.Forms.Label
    Friend WithEvents CB12 As System.Windows.Forms.ComboBox
    Friend WithEvents LB13 As System.Windows.Forms.Label
    Friend WithEvents CB13 As System.Windows.Forms.ComboBox
    Friend WithEvents LB14 As System.Windows.Forms.Label
    Friend WithEvents CB14 As System.Windows.Forms.ComboBox
    Friend WithEvents LB15 As System.Windows.Forms.Label
    Friend WithEvents CB15 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_Cart As System.Windows.Forms.Panel
    Friend WithEvents BtnCart As System.Windows.Forms.Button
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Buy_Cost As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents BtnDelete As System.Windows.Forms.Button
    Friend WithEvents pre As System.Windows.Forms.Button
    Friend WithEvents nex As System.Windows.Forms.Button
    Friend WithEvents L_UV As System.Windows.Forms.Label

    ''' <summary>
    ''' Public fields are shared state that any code holding this form instance can read or
    ''' overwrite, so changes here are not confined to the form's own methods.
    ''' </summary>
    Public HEADER As ChunkHeader
    Public BMHD As BMHDChunk
    Public CMAP As CMAPChunk
    Public OPalette() As rgb
    Public BODY As BODYChunk
    ''' <summary>
    ''' Signed bytes, so each element ranges from -128 to 127, unlike the 0 to 255 range of imgm
    ''' below.
    ''' </summary>
    Public bd() As SByte
    Public imgm() As Byte
    Public ckpt As Integer
    Public erflg As Boolean
    Public bm As Bitmap
    Public _tabPageManager As TabPageManager
    ''' <summary>
    ''' Array fields start as Nothing and must be filled by ReDim or assignment before indexing, or
    ''' a NullReferenceException is thrown.
    ''' </summary>
    Public Unit() As UNIT_FIELD
    Public Weapon() As WEAPON_FIELD
    Public Formation() As FORMATION_FIELD
    Public Instpath As String
    Public targetOob As String
    Public BuyerMode As Boolean
    ''' <summary>
    ''' Unsigned 16-bit counters hold 0 to 65535, and going past 65535 raises OverflowException
    ''' under default checked arithmetic.
    ''' </summary>
    Public unum As UShort
    Public fnum As UShort
    Private Txt_cost() As TextBox
    Private Txt_type() As TextBox
    Private Txt_name() As TextBox
    Private Txt_no() As TextBox
    ''' <summary>
    ''' Unlike the Private TextBox arrays above, these control arrays are Public, so code outside
    ''' the form can reach them.
    ''' </summary>
    Public LB_Utable() As Label
    Public CB_Utable() As ComboBox
    Private Cnode() As TreeNode
    Private GCnode() As TreeNode
    Private GGCnode() As TreeNode
    Private Col_exp_flag As Boolean
    Public UClassTable() As Boolean
    Public DefaultTable() As String
    ''' <summary>
    ''' ArrayList stores each element as Object, so readers must cast each item back to its real
    ''' type.
    ''' </summary>
    Public CostAr As ArrayList
    Public ArtAr As ArrayList
    Public UVar As ArrayList
    Public UVindex As Integer
    ''' <summary>
    ''' Byte limits this value to 0 through 255.
    ''' </summary>
    Public BaseExp As Byte

    ' Declare WinAPI PlaySound Function
    Private Declare Auto Function PlaySound Lib "winmm.dll" ( _
        ByVal pszSound As String, _
        ByVal hmod As IntPtr, _
        ByVal fdwSound As PlaySoundFlags) As Boolean

End Class
