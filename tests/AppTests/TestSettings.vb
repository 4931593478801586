Imports Xunit

' WinForms on Mono is not safe for tests that run side by side: every test class of this
' project runs one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
