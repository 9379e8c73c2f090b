' Declares the designer-managed half of the main form: every control on it, plus the form-level
' variables that its methods share. The DesignerGenerated attribute marks the class as maintained
' by the Windows Forms designer, so the control declarations are normally changed through the
' designer rather than by hand. Controls are declared Friend WithEvents, so any Form1 method with
' a Handles clause naming one of them is attached when that field is assigned. The plain Dim
' fields hold state that lasts as long as the form instance and is visible to every method of the
' class. Imports WMPLib brings the Windows Media Player interop types into scope by their simple
' names.
Imports WMPLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches the Handles-clause handlers from the
    ''' old control and attaches them to the new one, and assigning Nothing leaves them detached.
    ''' Swapping one of these controls at runtime therefore keeps its event wiring.
    ''' </summary>
    Friend WithEvents ComboBox520 As ComboBox
    Friend WithEvents ComboBox500 As ComboBox
    Friend WithEvents ComboBox550 As ComboBox
    Friend WithEvents ComboBox530 As ComboBox
    Friend WithEvents ComboBox510 As ComboBox
    Friend WithEvents ComboBox490 As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents ComboBox160 As ComboBox
    Friend WithEvents ComboBox140 As ComboBox
    Friend WithEvents TrackBar150 As TrackBar
    Friend WithEvents ComboBox120 As ComboBox
    Friend WithEvents TrackBar130 As TrackBar
    Friend WithEvents ComboBox100 As ComboBox
    Friend WithEvents Button160 As Button
    Friend WithEvents TrackBar110 As TrackBar
    Friend WithEvents Button140 As Button
    Friend WithEvents TrackBar90 As TrackBar
    Friend WithEvents Button120 As Button
    Friend WithEvents Button100 As Button
    Friend WithEvents ComboBox150 As ComboBox
    Friend WithEvents ComboBox130 As ComboBox
    Friend WithEvents TrackBar160 As TrackBar
    Friend WithEvents TrackBar140 As TrackBar
    Friend WithEvents ComboBox110 As ComboBox
    Friend WithEvents Button150 As Button
    Friend WithEvents TrackBar120 As TrackBar
    Friend WithEvents Button130 As Button
    Friend WithEvents ComboBox90 As ComboBox
    Friend WithEvents Button110 As Button
    Friend WithEvents TrackBar100 As TrackBar
    Friend WithEvents Button90 As Button
    Friend WithEvents ComboBox640 As ComboBox
    Friend WithEvents ComboBox620 As ComboBox
    Friend WithEvents ComboBox600 As ComboBox
    Friend WithEvents ComboBox580 As ComboBox
    Friend WithEvents ComboBox630 As ComboBox
    Friend WithEvents ComboBox610 As ComboBox
    Friend WithEvents ComboBox590 As ComboBox
    Friend WithEvents ComboBox570 As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents ComboBox240 As ComboBox
    Friend WithEvents ComboBox220 As ComboBox
    Friend WithEvents TrackBar230 As TrackBar
    Friend WithEvents ComboBox200 As ComboBox
    Friend WithEvents TrackBar210 As TrackBar
    Friend WithEvents ComboBox180 As ComboBox
    Friend WithEvents Button240 As Button
    Friend WithEvents TrackBar190 As TrackBar
    Friend WithEvents Button220 As Button
    Friend WithEvents TrackBar170 As TrackBar
    Friend WithEvents Button200 As Button
    Friend WithEvents Button180 As Button
    Friend WithEvents ComboBox230 As ComboBox
    Friend WithEvents ComboBox320 As ComboBox
    Friend WithEvents ComboBox300 As ComboBox
    Friend WithEvents TrackBar310 As TrackBar
    Friend WithEvents ComboBox280 As ComboBox
    Friend WithEvents TrackBar290 As TrackBar
    Friend WithEvents ComboBox260 As ComboBox
    Friend WithEvents Button320 As Button
    Friend WithEvents TrackBar270 As TrackBar
    Friend WithEvents Button300 As Button
    Friend WithEvents TrackBar250 As TrackBar
    Friend WithEvents Button280 As Button
    Friend WithEvents Button260 As Button
    Friend WithEvents ComboBox310 As ComboBox
    Friend WithEvents ComboBox290 As ComboBox
    Friend WithEvents TrackBar320 As TrackBar
    Friend WithEvents TrackBar300 As TrackBar
    Friend WithEvents ComboBox270 As ComboBox
    Friend WithEvents Button310 As Button
    Friend WithEvents TrackBar280 As TrackBar
    Friend WithEvents Button290 As Button
    Friend WithEvents ComboBox250 As ComboBox
    Friend WithEvents Button270 As Button
    Friend WithEvents TrackBar260 As TrackBar
    Friend WithEvents Button250 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    ''' <summary>
    ''' PowerPacks LineShape controls draw only inside a ShapeContainer, so LineShape1 to LineShape3
    ''' need ShapeContainer1 as their parent to appear on the form.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label44 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Button7 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Label45 As Label
    Friend WithEvents Button11 As Button
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Label46 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Button12 As Button
    Friend WithEvents ライセンスToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button13 As Button

    ''' <summary>
    ''' Public, so code holding a reference to this form can read or set it. As an Integer field it
    ''' starts at 0 until something assigns it.
    ''' </summary>
    Public License As Integer
    ''' <summary>
    ''' Dim at class level makes these fields Private to Form1 but shared by all its methods, so
    ''' each value survives from one event handler to the next. String fields hold Nothing until
    ''' assigned.
    ''' </summary>
    Dim DirectoryName As String 'ファイルのディレクトリ
    Dim playname As String 'ファイルフルパス
    Dim volume As String
    Dim openedname As String 'ファイル名
    Dim savelist As String '保存用
    ''' <summary>
    ''' Starts at 0.0 until assigned.
    ''' </summary>
    Dim position As Double
    ''' <summary>
    ''' Both arrays stay Nothing until a ReDim or an assignment gives them storage. Reading an
    ''' element or Length before that throws NullReferenceException.
    ''' </summary>
    Dim FULLPATH3() As String 'データベース用
    Dim fileName() As String 'データベース用
    ''' <summary>
    ''' Starts at 0 and keeps its value between calls, because it is a field and not a local.
    ''' </summary>
    Dim sum As Integer 'データベース用
    ''' <summary>
    ''' Kept as a field rather than a local, so its value persists across calls and every method
    ''' that uses it sees the same variable.
    ''' </summary>
    Dim i As Integer 'ステージ作成用
    ''' <summary>
    ''' h, m and s each start at 0. They are separate fields, so nothing keeps them consistent with
    ''' one another except the code that writes them.
    ''' </summary>
    Dim h As Integer '経過時間用
    Dim m As Integer '経過時間用
    Dim s As Integer '経過時間用
    ''' <summary>
    ''' An unassigned DateTime field holds DateTime.MinValue until it is set.
    ''' </summary>
    Dim dTime As DateTime 'ログ用
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Dim Pro As Integer 'プログレスバー用
    ''' <summary>
    ''' Starts at 0 and is shared by every method of the form.
    ''' </summary>
    Dim listn As Integer
    ''' <summary>
    ''' Created with the form, so Start, Stop, Reset and Elapsed work from the first click.
    ''' </summary>
    Dim sw1 As New Stopwatch
End Class
