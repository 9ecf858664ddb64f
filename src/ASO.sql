-- ASO, the payroll database: every table and column that this code (its SQL text and typed DataSets) reads or writes.
CREATE TABLE PieceRateWorkers (
    SEQ                 bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Version             int NULL,
    DeptCode            nvarchar(50) NULL,
    DEPT                nvarchar(100) NULL,
    NAME                nvarchar(100) NULL,
    CODE                nvarchar(50) NULL,
    Job_TypeCode        nvarchar(50) NULL,
    JOB_TYPE            nvarchar(100) NULL,
    Hire_Date1          datetime NULL,
    Hire_Date2          datetime NULL,
    PayDate             datetime NULL,
    PayType             nvarchar(100) NULL,
    Fulldays            float NULL,
    Adays               float NULL,
    sdays               float NULL,
    Arate               float NULL,
    Fbonus              float NULL,
    TCinvestment        float NULL,
    TCinvestmentSupport float NULL,
    SSubsidies          float NULL,
    PTIME               float NULL,
    AOvalue             float NULL,
    ASvalue             float NULL,
    ARvalue             float NULL,
    RateReached         float NULL,
    complement          float NULL,
    HighestOvertime     float NULL,
    Smoney              float NULL,
    SEMoney             float NULL,
    LastPpay            float NULL,
    SERate              float NULL,
    Overhead            float NULL,
    OTCRate             float NULL,
    Tpay                float NULL,
    Date                nvarchar(20) NULL,
    CreateTime          datetime NULL,
    type                nvarchar(100) NULL,
    PyDate              nvarchar(100) NULL,
    TypeCode            nvarchar(50) NULL
)
GO
CREATE TABLE MonthlySalaryOfCadres (
    SEQ            bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    DeptCode       nvarchar(50) NULL,
    DEPT           nvarchar(100) NULL,
    NAME           nvarchar(100) NULL,
    CODE           nvarchar(50) NULL,
    Job_TypeCode   nvarchar(50) NULL,
    JOB_TYPE       nvarchar(100) NULL,
    Hire_Date1     datetime NULL,
    Hire_Date2     datetime NULL,
    PayType        nvarchar(100) NULL,
    Fulldays       float NULL,
    Adays          float NULL,
    sdays          float NULL,
    Arate          float NULL,
    Bpaid          float NULL,
    Bsalary        float NULL,
    Fbonus         float NULL,
    Dallowance     float NULL,
    Obonus         float NULL,
    InspectionRate float NULL,
    OvertimeM      float NULL,
    ForceBonus     float NULL,
    Bonus          float NULL,
    Ppay           float NULL,
    LastPpay       float NULL,
    Tpay           float NULL,
    DATE           nvarchar(20) NULL,
    CreateTime     datetime NULL,
    type           nvarchar(100) NULL,
    PyDate         nvarchar(100) NULL,
    TypeCode       nvarchar(50) NULL
)
GO
CREATE TABLE CadresValuebonus (
    SEQ              bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    DeptCode         nvarchar(50) NULL,
    DEPT             nvarchar(100) NULL,
    NAME             nvarchar(100) NULL,
    CODE             nvarchar(50) NULL,
    Job_TypeCode     nvarchar(50) NULL,
    JOB_TYPE         nvarchar(100) NULL,
    Hire_Date1       datetime NULL,
    Hire_Date2       datetime NULL,
    PayDate          datetime NULL,
    PayType          nvarchar(100) NULL,
    Fulldays         float NULL,
    Adays            float NULL,
    sdays            float NULL,
    Arate            float NULL,
    Expectations     float NULL,
    SelfEx           float NULL,
    Bsalary          float NULL,
    Fbonus           float NULL,
    ARatePay         float NULL,
    AOvalue          float NULL,
    ASvalue          float NULL,
    ARvalue          float NULL,
    RateReached      float NULL,
    SValuebonus      float NULL,
    NOMembers        float NULL,
    Smembers         float NULL,
    BDSValue         float NULL,
    MembersRate      float NULL,
    MembersRatebonus float NULL,
    RateSValue       float NULL,
    RateValuebonus   float NULL,
    SixSoneQ         float NULL,
    SixSoneQbonus    float NULL,
    complement       float NULL,
    HighestOvertime  float NULL,
    Smoney           float NULL,
    LastPpay         float NULL,
    TPay             float NULL,
    DATE             nvarchar(20) NULL,
    CreateTime       datetime NULL,
    type             nvarchar(100) NULL,
    PyDate           nvarchar(100) NULL,
    TypeCode         nvarchar(50) NULL
)
GO
CREATE TABLE PayCharge (
    SEQ            bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    DeptCode       nvarchar(50) NULL,
    DEPT           nvarchar(100) NULL,
    NAME           nvarchar(100) NULL,
    CODE           nvarchar(50) NULL,
    Job_TypeCode   nvarchar(50) NULL,
    JOB_TYPE       nvarchar(100) NULL,
    Hire_Date1     datetime NULL,
    Hire_Date2     datetime NULL,
    PayType        nvarchar(100) NULL,
    Fulldays       float NULL,
    Adays          float NULL,
    sdays          float NULL,
    Arate          float NULL,
    Fcard          float NULL,
    Fcolthes       float NULL,
    Meals          float NULL,
    cabinet        float NULL,
    CouplesRoom    float NULL,
    Absenteeism    float NULL,
    Late           float NULL,
    NAttendance    float NULL,
    Fine           float NULL,
    SocialSecurity float NULL,
    Ginsurance     float NULL,
    Ucard          float NULL,
    Tax            float NULL,
    Borrowing      float NULL,
    Other          float NULL,
    WTotal         float NULL,
    Date           nvarchar(20) NULL,
    CreateTime     datetime NULL,
    LeaveDate      nvarchar(100) NULL
)
GO
CREATE TABLE SysAdjustment (
    Dept            nvarchar(100) NULL,
    Code            nvarchar(50) NULL,
    Name            nvarchar(100) NULL,
    Job_type        nvarchar(100) NULL,
    Arate           float NULL,
    State           nvarchar(100) NULL,
    Smoney          float NULL,
    lastPpay        float NULL,
    Adjust          float NULL,
    SysAdJust       float NULL,
    HandRate        float NULL,
    ASmoney         float NULL,
    FullDayAverage  float NULL,
    StandardAverage float NULL,
    Date            nvarchar(20) NULL
)
GO
CREATE TABLE SpecialCharge (
    name           nvarchar(100) NULL,
    code           nvarchar(50) NULL,
    SocialSecurity float NULL,
    Ginsurance     float NULL,
    WTotal         float NULL,
    Date           nvarchar(20) NULL
)
GO
CREATE TABLE ManualModifyPrice (
    code  nvarchar(50) NULL,
    name  nvarchar(100) NULL,
    EditH float NULL,
    date  nvarchar(20) NULL
)
GO
CREATE TABLE BasePaid (
    SEQ        bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    code       nvarchar(50) NULL,
    name       nvarchar(100) NULL,
    MONEY      float NULL,
    Bsalary    float NULL,
    Dallowance float NULL,
    Fbonus     float NULL,
    date       nvarchar(20) NULL
)
GO
CREATE TABLE FullWorkDay (
    NAME     nvarchar(100) NULL,
    code     nvarchar(50) NULL,
    Dept     nvarchar(100) NULL,
    job_type nvarchar(100) NULL,
    FullDay  float NULL,
    Date     nvarchar(20) NULL
)
GO
CREATE TABLE CardCheck (
    Type      nvarchar(100) NULL,
    CardOnOff float NULL,
    Note      nvarchar(100) NULL
)
GO
CREATE TABLE BASE_IP_Control (
    IP           nvarchar(50) NULL,
    GROUPCONTROL nvarchar(100) NULL
)
GO
CREATE TABLE Expectations (
    code  nvarchar(50) NULL,
    name  nvarchar(100) NULL,
    MONEY float NULL,
    date  nvarchar(20) NULL
)
GO
CREATE TABLE NationalHolidays (
    date datetime NULL,
    ONTE nvarchar(100) NULL
)
GO
CREATE TABLE NationalHolidaysWorking (
    date datetime NULL
)
GO
CREATE TABLE BasicPersonnelInformation (
    Code         nvarchar(50) NULL,
    Name         nvarchar(100) NULL,
    TYPE         nvarchar(100) NULL,
    Job_TypeCode nvarchar(50) NULL,
    Dept         nvarchar(100) NULL,
    Dept2        nvarchar(100) NULL,
    Deptcode     nvarchar(50) NULL,
    Jxfs_Name    nvarchar(100) NULL,
    PyDate       datetime NULL,
    Date         nvarchar(20) NULL
)
GO
CREATE TABLE DBDeptPeferenceSpec (
    BD_NAME       nvarchar(100) NULL,
    DEPT_CODE     nvarchar(50) NULL,
    DEPT_NAME     nvarchar(100) NULL,
    DEPT_LongNAME nvarchar(100) NULL,
    BD_Short_NAME nvarchar(100) NULL,
    date          nvarchar(20) NULL
)
GO
CREATE TABLE DepartmentReferenceSpec (
    Dept_code nvarchar(50) NULL,
    Dept_name nvarchar(100) NULL,
    Code      nvarchar(50) NULL,
    Date      nvarchar(20) NULL
)
GO
CREATE TABLE DeptExpectations (
    Dept_code nvarchar(50) NULL,
    money     float NULL,
    date      nvarchar(20) NULL
)
GO
CREATE TABLE SelfExpectations (
    Code  nvarchar(50) NULL,
    MONEY float NULL
)
GO
CREATE TABLE SixSoneQ (
    Dept_code nvarchar(50) NULL,
    SixSoneQ  float NULL,
    Date      nvarchar(20) NULL
)
GO
CREATE TABLE CadresValuebonusSpec (
    JOB_CODE          nvarchar(50) NULL,
    JOB_TYPE          nvarchar(100) NULL,
    HighestOvertime   float NULL,
    Amountbonus       float NULL,
    SValuebonusRate   float NULL,
    MembersRatebonus  float NULL,
    SixSoneQbonusRate float NULL,
    JOB_TYPE_Ex       float NULL,
    CalculateType     int NULL,
    Date              nvarchar(20) NULL
)
GO
CREATE TABLE SocialSecurity (
    name   nvarchar(100) NULL,
    code   nvarchar(50) NULL,
    Charge float NULL,
    date   nvarchar(20) NULL
)
GO
CREATE TABLE FactoryCard (
    code  nvarchar(50) NULL,
    Debit float NULL,
    date  nvarchar(20) NULL
)
GO
CREATE TABLE FactoryClothes (
    code  nvarchar(50) NULL,
    MONEY float NULL,
    date  nvarchar(20) NULL
)
GO
CREATE TABLE Hostel (
    code     nvarchar(50) NULL,
    MONEY    float NULL,
    InPlaces nvarchar(100) NULL,
    date     nvarchar(20) NULL
)
GO
CREATE TABLE BASE_Borrow (
    code  nvarchar(50) NULL,
    Money float NULL,
    date  nvarchar(20) NULL
)
GO
CREATE TABLE SmallOrder (
    code  nvarchar(50) NULL,
    Money float NULL,
    date  nvarchar(20) NULL
)
GO
CREATE TABLE SmallOrderSpec (
    PI        nvarchar(50) NULL,
    V_NO      nvarchar(50) NULL,
    [Percent] float NULL,
    date      nvarchar(20) NULL
)
GO
CREATE TABLE TCinvestmentSupport (
    SEQ          int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CODE         nvarchar(50) NULL,
    NAME         nvarchar(100) NULL,
    Type_code    nvarchar(50) NULL,
    Type_name    nvarchar(100) NULL,
    PI           nvarchar(50) NULL,
    V_NO         nvarchar(50) NULL,
    Process      nvarchar(50) NULL,
    Process_Name nvarchar(100) NULL,
    CpGxs        float NULL,
    Count        int NULL,
    Price        float NULL,
    Trans_Code   nvarchar(50) NULL,
    Trans_Name   nvarchar(100) NULL,
    SupportRate  float NULL,
    DATE         nvarchar(20) NULL
)
GO
CREATE TABLE TE_PTime_M_Table (
    TE_NO nvarchar(50) NULL,
    DATE  datetime NULL,
    state int NULL
)
GO
CREATE TABLE TE_PTime_D_Table (
    TE_NO nvarchar(50) NULL,
    CODE  nvarchar(50) NULL,
    Times float NULL
)
GO
CREATE TABLE BASE_MangeDayoff (
    code   nvarchar(50) NULL,
    Dayoff float NULL,
    date   nvarchar(20) NULL
)
GO
CREATE TABLE BASE_NationaH (
    code nvarchar(50) NULL,
    Days float NULL,
    date nvarchar(20) NULL
)
GO
CREATE TABLE BASE_CropQuality (
    Score float NULL,
    Date  nvarchar(20) NULL
)
GO
CREATE TABLE BASE_Inspection (
    Score float NULL,
    Date  nvarchar(20) NULL
)
GO
CREATE TABLE BASE_MachineRepair (
    Code  nvarchar(50) NULL,
    Score float NULL,
    Date  nvarchar(20) NULL
)
GO
CREATE TABLE Security (
    Code  nvarchar(50) NULL,
    Score float NULL,
    Date  nvarchar(20) NULL
)
GO
CREATE TABLE KitchenDeptReachedRate (
    Code  nvarchar(50) NULL,
    Score float NULL,
    Date  nvarchar(20) NULL
)
GO
CREATE TABLE GreenCourseMonthDeptReachedRate (
    Code  nvarchar(50) NULL,
    Score float NULL,
    Date  nvarchar(20) NULL
)
GO
CREATE TABLE SampleDeptReachedRate (
    CODE        nvarchar(50) NULL,
    ReachedRate float NULL,
    Date        nvarchar(20) NULL
)
GO
