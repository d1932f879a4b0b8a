<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    ''' <summary>
    ''' The PE buttons cover PE4 through PE11, and the PI buttons PI4 through PI13.
    ''' </summary>
    Friend WithEvents btn_PE6 As System.Windows.Forms.Button
    Friend WithEvents btn_PE8 As System.Windows.Forms.Button
    Friend WithEvents btn_PE7 As System.Windows.Forms.Button
    Friend WithEvents btn_PE5 As System.Windows.Forms.Button
    Friend WithEvents btn_PE4 As System.Windows.Forms.Button
    Friend WithEvents btn_PI9 As System.Windows.Forms.Button
    Friend WithEvents btn_PI8 As System.Windows.Forms.Button
    Friend WithEvents btn_PI7 As System.Windows.Forms.Button
    Friend WithEvents btn_PI6 As System.Windows.Forms.Button
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents btn_PI5 As System.Windows.Forms.Button
    Friend WithEvents btn_PI4 As System.Windows.Forms.Button
    ''' <summary>
    ''' The PG buttons cover PG0 through PG11, twelve in all.
    ''' </summary>
    Friend WithEvents btn_PG10 As System.Windows.Forms.Button
    Friend WithEvents btn_PG2 As System.Windows.Forms.Button
    Friend WithEvents btn_PG11 As System.Windows.Forms.Button
    Friend WithEvents btn_PB18 As System.Windows.Forms.Button
    Friend WithEvents btn_PG4 As System.Windows.Forms.Button
    Friend WithEvents btn_PG8 As System.Windows.Forms.Button
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents btn_PG5 As System.Windows.Forms.Button
    Friend WithEvents btn_PG1 As System.Windows.Forms.Button
    Friend WithEvents btn_PB19 As System.Windows.Forms.Button
    Friend WithEvents btn_PG3 As System.Windows.Forms.Button
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents btn_PH15 As System.Windows.Forms.Button
    Friend WithEvents btn_PE11 As System.Windows.Forms.Button
    Friend WithEvents btn_PG0 As System.Windows.Forms.Button
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents btn_PE9 As System.Windows.Forms.Button
    Friend WithEvents btn_PE10 As System.Windows.Forms.Button
    Friend WithEvents btn_PH14 As System.Windows.Forms.Button
    Friend WithEvents btn_PG7 As System.Windows.Forms.Button
    Friend WithEvents btn_PG9 As System.Windows.Forms.Button
    Friend WithEvents btn_PG6 As System.Windows.Forms.Button
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler may update controls such
    ''' as txt_Live directly. A slow handler freezes the window, and no other tick runs until it
    ''' returns unless it calls Application.DoEvents.
    ''' </summary>
    Friend WithEvents Life As System.Windows.Forms.Timer
    ''' <summary>
    ''' This is a Label, so the user cannot type into it; only code changes its text.
    ''' </summary>
    Friend WithEvents txt_Live As System.Windows.Forms.Label

    ''' <summary>
    ''' There is one Dos_Result for the whole form, so each use overwrites whatever the previous one
    ''' stored.
    ''' </summary>
    Dim Dos_Result As Dos_Results

    ''' <summary>
    ''' wmt_list has no bounds, so it is Nothing until assigned or ReDim'd. wmt_nr and fpst start at
    ''' 0.
    ''' </summary>
    Dim wmt_list() As String
    Dim wmt_nr As Integer
    Dim fpst As Integer

    ''' <summary>
    ''' Pins has no bounds, so it is Nothing until assigned or ReDim'd. Indexing it or reading
    ''' Length before then throws NullReferenceException.
    ''' </summary>
    Dim Pins() As PIN

    ''' <summary>
    ''' k lives on the form, not in a method, so every method that uses it shares one value. A
    ''' method that changes k while another is mid-loop on it alters that loop.
    ''' </summary>
    Dim k As Integer
    ''' <summary>
    ''' lockLife starts at 0 when the form is created.
    ''' </summary>
    Dim lockLife As Integer

    ''' <summary>
    ''' These three are Nothing until assigned, and any member access before then throws
    ''' NullReferenceException. Being Private, they are reachable only from code in main, including
    ''' its other partial files.
    ''' </summary>
    Private adbProcess As Process
    Private adbInput As System.IO.StreamWriter
    Private adbOutput As System.IO.StreamReader
End Class
