' The tests run one at a time: each points the process-wide |DataDirectory| at its own database,
' and the windows they open share the one UI thread's message loop.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
