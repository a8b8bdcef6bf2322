' The program keeps its state in shared fields (GlobalModule, My.Settings), as one program does: the
' tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
