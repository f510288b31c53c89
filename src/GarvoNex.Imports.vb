Option Explicit On
Option Strict On

Imports System
Imports System.Xml.Serialization
Imports System.Net.Sockets
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Partial Public Class GarvoNex
    Inherits System.Windows.Forms.Form

End Class
