' The program keeps its state in shared fields (Program.Parameters and the forms), so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
