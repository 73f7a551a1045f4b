' The program keeps its state in shared globals (GlobalV, default form instances): the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
