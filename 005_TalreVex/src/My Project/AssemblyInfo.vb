' The tests drive the program through its own default forms (My.Forms), which are Friend.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
