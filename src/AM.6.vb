Imports System.Drawing.Drawing2D
Imports System.Security.Permissions
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports system.IO
Imports itextsharp.text
Imports itextSharp.text.pdf
Imports MailBee.Mime
Partial Public NotInheritable Class AM

    Inherits System.Windows.Forms.Form


End Class
