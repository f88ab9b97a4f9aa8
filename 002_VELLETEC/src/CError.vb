' Appends error entries to a daily text log and can also flag an error on a form control. The log
' path is PathLog, then a "year month\" folder, then a file named after the long date. The
' constructor seeds all three parts. Each CargarError call recomputes the folder and file for the
' current moment, creating them when they are missing (a new file gets a title header), and then
' appends a block of labelled fields. The Exception overload can show the error in a message box.
' The string overload shows a box only when logging itself throws.
Imports System.IO
Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Public Class CError
	Private PathLogValue As String
	Private DirectoryLogValue As String
	Private FileNameLogValue As String

	Public Property PathLog() As String
		Get
			Return PathLogValue
		End Get
		Set(ByVal value As String)
			PathLogValue = value
		End Set
	End Property

	Public Property DirectoryLog() As String
		Get
			Return DirectoryLogValue
		End Get
		Set(ByVal value As String)
			DirectoryLogValue = value
		End Set
	End Property

	Public Property FileName() As String
		Get
			Return FileNameLogValue
		End Get
		Set(ByVal value As String)
			FileNameLogValue = value
		End Set
	End Property

	''' <summary>
	''' Maps 1 to 12 onto Spanish month names (for example, 9 gives "Setiembre"); any other value
	''' yields an empty string.
	''' </summary>
	Private Function ReturnTextMonth(ByVal Month As Integer) As String

		Dim rpta As String = ""
		Select Case Month
			Case 1
				rpta = "Enero"
			Case 2
				rpta = "Febrero"
			Case 3
				rpta = "Marzo"
			Case 4
				rpta = "Abril"
			Case 5
				rpta = "Mayo"
			Case 6
				rpta = "Junio"
			Case 7
				rpta = "Julio"
			Case 8
				rpta = "Agosto"
			Case 9
				rpta = "Setiembre"
			Case 10
				rpta = "Octubre"
			Case 11
				rpta = "Noviembre"
			Case 12
				rpta = "Diciembre"
		End Select

		Return rpta
	End Function

	Public Sub New()
		PathLog = VGCarpetaError
		' For month 3 this gives the year followed by " Marzo\"; the trailing backslash lets the
		' file name be concatenated directly.
		DirectoryLog = DateTime.Now.Year & " " & ReturnTextMonth(DateTime.Now.Month) & "\"
		' The file name follows the current culture's long date format, so one file is created per
		' day.
		FileName = DateTime.Now.ToLongDateString & ".txt"
	End Sub

	''' <summary>
	''' Any error while checking is reported as a missing folder.
	''' </summary>
	Private Function IsExistFolder(ByVal vPathLog As String) As Boolean

		Dim existe As Boolean = False
		Try
			If Directory.Exists(vPathLog) Then
				existe = True
			Else
				existe = False
			End If
		Catch ex As Exception

		End Try

		Return existe

	End Function

	Private Function IsExistFile(ByVal vPathFileName As String) As Boolean
		Dim existe As Boolean = False
		Try
			If File.Exists(vPathFileName) Then
				existe = True
			Else
				existe = False
			End If
		Catch ex As Exception

		End Try


		Return existe

	End Function

	Private Sub CrearCarpeta(ByVal vPathLog As String)
		Try
			Directory.CreateDirectory(vPathLog)
		Catch ex As Exception

		End Try
	End Sub

	''' <summary>
	''' Creates the file through the COM Scripting.FileSystemObject with overwrite False, writing a
	''' title line and an underline below it.
	''' </summary>
	Private Sub CrearArchivo(ByVal vPathFileName)
		'Creamos el archivo FileSystemObject
		Try
			Dim Archivo As Object
			Dim FSO As Object
			FSO = CreateObject("Scripting.FileSystemObject")
			Archivo = FSO.CreateTextFile(vPathFileName, False)
			Dim Formato As String
			Dim Titulo As String
			Dim Contador As Integer

			Titulo = "LOG de Errores - " & VGSoftwareNombre & " :: Fecha: " & DateTime.Now.ToLongDateString & " " & DateTime.Now.ToShortTimeString
			Archivo.WriteLine(Titulo)
			Formato = ""
			' Emits one dash per title character, so a 40-character title gets a 40-dash
			' underline.
			For Contador = 0 To Titulo.Length - 1
				Formato = Formato & "-"
			Next
			Archivo.WriteLine(Formato)

			Archivo.Close()
			FSO = Nothing
			Archivo = Nothing
		Catch ex As Exception


		End Try
	End Sub

	''' <summary>
	''' MostarError controls both the box showing the logged message and the box shown if logging
	''' fails.
	''' </summary>
	Public Sub CargarError(ByVal Mensaje As Exception, ByVal Origen As String, ByVal Bloque As String, Optional ByVal Parametros As String = "", Optional ByVal DatosExtras As String = "", Optional ByVal MostarError As Boolean = True)
		Try
			Dim sw As StreamWriter
			Dim fecha As String = DateTime.Now.ToShortDateString & " " & DateTime.Now.ToLongTimeString

			If IsExistFolder(PathLog) = False Then
				CrearCarpeta(PathLog)
			End If

			' The folder and file are recomputed from the clock on every call, so a long-running
			' session moves to new folders and files as the month and day change.
			Dim DirectoryLogTemp As String = DateTime.Now.Year & " " & ReturnTextMonth(DateTime.Now.Month) & "\"
			If IsExistFolder(PathLog & DirectoryLogTemp) = False Then
				CrearCarpeta(PathLog & DirectoryLogTemp)
				' DirectoryLog and FileName change only when this call creates the folder or file,
				' and the writer below opens the path built from those properties.
				DirectoryLog = DirectoryLogTemp
			End If


			Dim FileNameTemp As String = DateTime.Now.ToLongDateString & ".txt"
			If IsExistFile(PathLog & DirectoryLogTemp & FileNameTemp) = False Then
				CrearArchivo(PathLog & DirectoryLogTemp & FileNameTemp)
				FileName = FileNameTemp
			End If

			' Append mode adds to the existing file or creates it if it is absent.
			sw = New StreamWriter((PathLog & DirectoryLog & FileName), True)
			sw.WriteLine("")
			sw.WriteLine("---------------------------------------------")
			sw.WriteLine("Hora: " & fecha)
			sw.WriteLine("Error: " & Mensaje.Message)
			sw.WriteLine("Source: " & Origen)
			sw.WriteLine("Funcion: " & Bloque)
			sw.WriteLine("Informacion adicional: " & DatosExtras)
			sw.WriteLine("Parametros: " & Parametros)
			sw.Close()
			If MostarError Then
				MessageBox.Show(Mensaje.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			End If

		Catch ex As Exception
			If MostarError Then
				MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			End If
		End Try
	End Sub

	''' <summary>
	''' Sets the message on the ErrorProvider for the control, positions its icon, and mirrors the
	''' text in the status label.
	''' </summary>
	Public Sub MostrarError(ByVal Mensaje As String, ByRef ctrError As ErrorProvider, ByVal ctr As Control, ByRef tsslEstado As ToolStripStatusLabel, Optional ByVal alignment As ErrorIconAlignment = ErrorIconAlignment.TopRight)
		ctrError.SetError(ctr, Mensaje)
		ctrError.SetIconAlignment(ctr, alignment)
		tsslEstado.Text = Mensaje
	End Sub

	Public Sub CargarError(ByVal Mensaje As String, ByVal Origen As String, ByVal Bloque As String, Optional ByVal Parametros As String = "", Optional ByVal DatosExtras As String = "")
		Try
			Dim sw As StreamWriter
			Dim fecha As String = DateTime.Now.ToShortDateString & " " & DateTime.Now.ToLongTimeString

			' This overload recreates the folder from VGCarpetaError and resets PathLog to it,
			' instead of creating whatever PathLog holds.
			If IsExistFolder(PathLog) = False Then
				CrearCarpeta(VGCarpetaError)
				PathLog = VGCarpetaError
			End If

			Dim DirectoryLogTemp As String = DateTime.Now.Year & " " & ReturnTextMonth(DateTime.Now.Month) & "\"
			If IsExistFolder(PathLog & DirectoryLogTemp) = False Then
				CrearCarpeta(PathLog & DirectoryLogTemp)
				DirectoryLog = DirectoryLogTemp
			End If


			Dim FileNameTemp As String = DateTime.Now.ToLongDateString & ".txt"
			If IsExistFile(PathLog & DirectoryLogTemp & FileNameTemp) = False Then
				CrearArchivo(PathLog & DirectoryLogTemp & FileNameTemp)
				FileName = FileNameTemp
			End If


			sw = New StreamWriter((PathLog & DirectoryLog & FileName), True)
			sw.WriteLine("")
			sw.WriteLine("---------------------------------------------")
			sw.WriteLine("Hora: " & fecha)
			sw.WriteLine("Error: " & Mensaje)
			sw.WriteLine("Source: " & Origen)
			sw.WriteLine("Funcion: " & Bloque)
			sw.WriteLine("Informacion adicional: " & DatosExtras)
			sw.WriteLine("Parametros: " & Parametros)
			sw.Close()
		Catch ex As Exception
			' This is the only message box this overload shows, and it appears only when writing
			' the log fails.
			MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

End Class
