Imports System.Runtime.CompilerServices

' The tests (tests/Tests.vbproj) drive the program through its own default form instances and module, which are
' Friend.
<Assembly: InternalsVisibleTo("Tests")>
