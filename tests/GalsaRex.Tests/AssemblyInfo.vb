' The programs run one at a time: their windows are looked for by title on one display.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
