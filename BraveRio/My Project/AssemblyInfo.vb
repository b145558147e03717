Imports System.Runtime.CompilerServices

' The tests drive the windows through their controls (Friend WithEvents).
<Assembly: InternalsVisibleTo("BraveRio.Tests")>
