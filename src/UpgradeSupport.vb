Option Strict Off
Option Explicit On
Module UpgradeSupport
	''' <summary>
	''' One DAO engine shared by the whole program, made when this module is first used.
	''' </summary>
	Friend DAODBEngine_definst As New DAO.DBEngine

	' VB6 の色定数 (OLE カラー)
	Public Const vbBlack As Integer = &H0
	Public Const vbRed As Integer = &HFF

	''' <summary>
	''' Loads a picture from a path written with "\" as the code writes them. GDI+ under Mono
	''' takes only the system's own separator, so the path is given that one first; on Windows
	''' nothing changes.
	''' A copy in memory is handed out: Mono draws a JPEG straight from FromFile as a blank box.
	''' </summary>
	Public Function LoadPicture(ByVal FileName As String) As System.Drawing.Image
		Using picture As System.Drawing.Image = System.Drawing.Image.FromFile(Replace(FileName, "\", System.IO.Path.DirectorySeparatorChar))
			Return New System.Drawing.Bitmap(picture)
		End Using
	End Function

	''' <summary>
	''' Shows a picture in box. A box in AutoSize takes the picture's size at once, as on Windows;
	''' Mono sizes a hidden box only when it is shown again.
	''' </summary>
	Public Sub ShowPicture(ByVal box As System.Windows.Forms.PictureBox, ByVal FileName As String)
		box.Image = LoadPicture(FileName)
		If box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize Then box.Size = box.PreferredSize
	End Sub
End Module
