' Stand-in for the Crystal Reports namespaces that the project's files import (assemblies CrystalDecisions.Shared and
' CrystalDecisions.ReportSource). No file uses a type from them, so they are declared empty.
Namespace Global.CrystalDecisions.Shared
End Namespace

Namespace Global.CrystalDecisions.ReportSource
End Namespace
