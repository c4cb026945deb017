' Form that speaks its two label texts through Voice1 when it loads and, when Command1 is clicked,
' fills the SourceFolder and TargetFolder fields and then calls CopyUpdateFiles. Both fields are
' set before that call, which keeps click handling in a fixed order: set paths, then call.
' SourceFolder is always the "files" folder beside the executable. TargetFolder comes from
' whichever of the four check boxes is checked last in the sequence Check1, Check2, Check4,
' Check3. ChDir runs at the start of both handlers, so relative paths resolve against the
' executable's folder.
Partial Friend Class VerUP
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	''' <summary>
	''' WithEvents lets Handles clauses bind to these boxes. Their declaration order does not follow
	''' the numeric suffix (181 down to 172 sit between 171 and 182), so code must not assume order
	''' from position here.
	''' </summary>
	Public WithEvents _Text2_152 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_153 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_154 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_155 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_156 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_157 As System.Windows.Forms.TextBox
	''' <summary>
	''' Check4 is the third path choice in Command1_Click, tested after Check2 and before Check3.
	''' </summary>
	Public WithEvents Check4 As System.Windows.Forms.CheckBox
	Public WithEvents _Text2_158 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_159 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_160 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_161 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_162 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_163 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_164 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_165 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_166 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_167 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_168 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_169 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_170 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_171 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_181 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_180 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_179 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_178 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_177 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_176 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_175 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_174 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_173 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_172 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_182 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_183 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_184 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_185 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_186 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_187 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_188 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_189 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_190 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_191 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_192 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_193 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_194 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_195 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_196 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_197 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_198 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_199 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_200 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_201 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_202 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_203 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_204 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_205 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_206 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_207 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_208 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_209 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_210 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_211 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_212 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_213 As System.Windows.Forms.TextBox
#End Region 
    Private Sub VerUP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Resetting the current directory here means relative paths resolve beside the executable
        ' rather than in whatever folder the program was started from.
        ChDir(My.Application.Info.DirectoryPath)


        Voice1.Cancel()
        ' The two label texts are joined with Chr(254) between them into one string for Go.
        ' Because BusyWait is called inside Load, however long it takes passes before Load
        ' returns.
        Voice1.Go(Label1.Text & Chr(254) & Label2.Text) : Voice1.BusyWait()

    End Sub
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        ' This is repeated on each click because the current directory is process-wide and may
        ' have changed since Load.
        ChDir(My.Application.Info.DirectoryPath)

        ' Clearing these first keeps values from an earlier click from reaching CopyUpdateFiles.
        TargetFolder = ""
        SourceFolder = ""
        ' This assignment replaces the empty value set on the line above, so SourceFolder is
        ' always the executable's folder plus "\files\".
        SourceFolder = My.Application.Info.DirectoryPath & "\files\"
        ' The checks run in this order and a later checked box overwrites TargetFolder, so Check3
        ' (the typed folder) wins over Check4, Check2 and Check1. Only Checked counts. With no box
        ' checked, TargetFolder stays empty and CopyUpdateFiles still runs.
        If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then
            TargetFolder = "C:\BELNOTOR\"
        End If
        If Check2.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' For example, with Check1 and Check2 both checked, this line overwrites the Check1
            ' path, and the Program Files path is kept.
            TargetFolder = "C:\Program Files\BELNOTOR\"
        End If
        If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
            TargetFolder = "C:\Program Files (x86)\BELNOTOR\"
        End If
        If Check3.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' Appending a backslash keeps TargetFolder ending in one, like the preset paths.
            TargetFolder = Text1.Text & "\"
        End If


        ' CopyUpdateFiles is called only after both folder fields are assigned, so it sees this
        ' click's values.
        Call CopyUpdateFiles()

    End Sub
End Class
