' The tests drive one WinForms form at a time: Mono's WinForms runs on one UI thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
