' Declares an Application class with an empty body, so it defines no members here.
Imports SharpHook
Imports SharpHook.Native
Imports System.Security.Cryptography
Imports H.InputSimulator
Imports System.Windows.Interop
Imports System.Windows
Imports LZStringCSharp
Imports System.Windows.Threading
Imports System.Security.AccessControl

Public Class Application
End Class
