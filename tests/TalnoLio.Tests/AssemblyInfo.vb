Imports Xunit
' Mono's WinForms is not thread-safe: parallel UI tests crash the test host.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
