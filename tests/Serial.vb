' Every test points |DataDirectory| (one per process) at its own database and the forms share the
' message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
