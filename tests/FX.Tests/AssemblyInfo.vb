' The tests share the settings, the registry and the UI loop.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
