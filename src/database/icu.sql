-- Schema of database\icu.mdb, the file the Sunny.UI.Demo pages open as ICU.mdb (stubs/Jet keeps it
-- as an SQLite file). The code writes every value as quoted text, so the columns are text. Each
-- table keeps the column order of the code's INSERT, with no leading id column, since several
-- places read SELECT * by position.

-- 录入: one ICU stay (Gx's columns), then 唯一值 and 就诊医院 (read by 查询).
CREATE TABLE 基本信息 (
  姓名 TEXT, 住院号 TEXT, 性别 TEXT, 年龄 TEXT, 床号 TEXT, 医疗组 TEXT,
  入科日期 TEXT, 出科日期 TEXT, 住院天数 TEXT, 入科科室 TEXT, 出科科室 TEXT,
  APACHEII评分 TEXT, R TEXT, SOFA TEXT, VTE TEXT, 人工气道 TEXT, 拔管 TEXT, 非计划拔管 TEXT, [48h再插管] TEXT, 非计划转入ICU TEXT, [48h重返ICU] TEXT,
  抗菌药物 TEXT, 药物数 TEXT, DDDs TEXT, AUD TEXT, 抗菌药目的 TEXT,
  病原送检 TEXT, 培养 TEXT, 显微镜检查 TEXT, 免疫学检测 TEXT, 分子快速诊断 TEXT, 相关标志物 TEXT, 其他 TEXT,
  是否感染 TEXT, 院感 TEXT, 耐药 TEXT, VAP TEXT, CRBSI TEXT, CAUTI TEXT, 感染性休克 TEXT,
  [1hBundle] TEXT, [3hBundle] TEXT, [6hBundle] TEXT,
  入科诊断 TEXT, 出科诊断 TEXT,
  有创机械通气时间 TEXT, 有创机械通气天数 TEXT, 留置尿管天数 TEXT, 留置血管内导管天数 TEXT, 住院次数 TEXT, 用户名 TEXT,
  DVT TEXT, PE TEXT, 特殊记录 TEXT, ARDS TEXT, ARDS小潮气量 TEXT, ARDS俯卧位通气 TEXT, 自定义 TEXT,
  NUTRIC TEXT, NRS TEXT, CPOT TEXT, BPS TEXT, RASS TEXT, SAS TEXT,
  [48h内EN] TEXT, 急性脑损伤 TEXT, GCS TEXT, FOUR TEXT,
  唯一值 TEXT, 就诊医院 TEXT);

CREATE TABLE 感染 (诊断名称 TEXT, 院感 TEXT, 耐药 TEXT, 微生物1 TEXT, 微生物2 TEXT, 微生物3 TEXT, 微生物4 TEXT, 唯一值 TEXT, 感染性休克 TEXT);

CREATE TABLE Bundle (
  感染性休克 TEXT, [1hBundle] TEXT, 测定乳酸 TEXT, 留取血培养 TEXT, 广谱抗菌药物 TEXT, 开始液体复苏 TEXT, 血管活性药物 TEXT,
  [3hBundle] TEXT, 容量评估 TEXT, 病程记录 TEXT, [6hBundle] TEXT, 复测乳酸 TEXT, CVP监测 TEXT, ScVO2或SVO2监测 TEXT, 唯一值 TEXT);

CREATE TABLE 药物 (药物名称 TEXT, 单剂量 TEXT, DDD值 TEXT, 总支数 TEXT, DDDs TEXT, 唯一值 TEXT);

CREATE TABLE VTE数据 (
  评估时机 TEXT, Caprini评分 TEXT, Caprini结果 TEXT, Padua评分 TEXT, Padua结果 TEXT, 出血风险 TEXT,
  基础预防 TEXT, 物理预防 TEXT, 药物预防 TEXT,
  Wells评分DVT TEXT, Wells结果DVT TEXT, Wells评分PE TEXT, Wells结果PE TEXT,
  辅助检查 TEXT, VTE TEXT, DVT新发 TEXT, DVT带入 TEXT, PE新发 TEXT, PE带入 TEXT,
  治疗措施 TEXT, 事件 TEXT, 唯一值 TEXT);

-- The score pages.
CREATE TABLE APACHE评分 (
  姓名 TEXT, 住院号 TEXT, 性别 TEXT, 年龄 TEXT, 床号 TEXT, 评估日期 TEXT, 年龄分 TEXT, APS分 TEXT, CHS分 TEXT,
  评分 TEXT, R值 TEXT, T TEXT, SBP TEXT, DBP TEXT, MAP TEXT, P TEXT, R TEXT, PH TEXT, HCO3 TEXT, PAO2 TEXT, DO2 TEXT, Na TEXT, K TEXT, Cr TEXT, ARF TEXT, WBC TEXT, HCT TEXT,
  睁眼反应 TEXT, 语言反应 TEXT, 肢体动作 TEXT,
  严重心血管系统疾病 TEXT, 严重呼吸系统疾病 TEXT, 严重肝脏疾病 TEXT, 严重肾脏疾病 TEXT, 严重免疫功能障碍 TEXT,
  择期手术后 TEXT, 未行手术或急诊手术后 TEXT, 是否手术患者 TEXT, 选择的疾病 TEXT, 时间戳 TEXT, 用户名 TEXT);

CREATE TABLE SOFA评分 (
  姓名 TEXT, 住院号 TEXT, 年龄 TEXT, 床号 TEXT, 评估日期 TEXT,
  呼吸系统 TEXT, 凝血系统 TEXT, 肝脏 TEXT, 循环系统 TEXT, 中枢神经系统 TEXT, 肾脏 TEXT, 总分 TEXT, 时间戳 TEXT, 用户名 TEXT);

CREATE TABLE NUTRIC评分 (
  评估日期 TEXT, 姓名 TEXT, 住院号 TEXT, 性别 TEXT, 年龄 TEXT, 床号 TEXT, 总分 TEXT,
  年龄分 TEXT, APACHE值 TEXT, APACHE分 TEXT, SOFA值 TEXT, SOFA分 TEXT, 合并症值 TEXT, 合并症分 TEXT, 合并症 TEXT,
  天数值 TEXT, 天数分 TEXT, IL6值 TEXT, IL6分 TEXT, 时间戳 TEXT, 用户名 TEXT);

CREATE TABLE 镇痛镇静评分 (
  姓名 TEXT, 住院号 TEXT, 性别 TEXT, 年龄 TEXT, 床号 TEXT, 评估时间 TEXT,
  CPOT分 TEXT, CPOT面部表情 TEXT, CPOT动作 TEXT, CPOT肌张力 TEXT, CPOT机械通气顺应性 TEXT, CPOT发声 TEXT,
  BPS分 TEXT, BPS面部表情 TEXT, BPS上肢运动 TEXT, BPS机械通气顺应性 TEXT, BPS发声 TEXT,
  NRS分 TEXT, RASS分 TEXT, SAS分 TEXT, 时间戳 TEXT, 用户名 TEXT);

CREATE TABLE 意识评估 (
  姓名 TEXT, 住院号 TEXT, 性别 TEXT, 年龄 TEXT, 床号 TEXT, 评估时间 TEXT,
  GCS分 TEXT, GCSE TEXT, GCSV TEXT, GCSM TEXT,
  FOUR分 TEXT, FOURE TEXT, FOURM TEXT, FOURB TEXT, FOURR TEXT, 时间戳 TEXT, 用户名 TEXT);

-- 查询 reads the latest 床位数 by 结束日期.
CREATE TABLE 结构数据 (项目 TEXT, 值 TEXT, 开始日期 TEXT, 结束日期 TEXT);

-- The dictionaries (字典). The lists that the pickers search carry 拼音简码.
CREATE TABLE 入科科室列表 (入科科室 TEXT, 次数 TEXT, 拼音简码 TEXT);
CREATE TABLE 出科科室列表 (出科科室 TEXT, 次数 TEXT, 拼音简码 TEXT);
CREATE TABLE 院外医疗机构列表 (机构名称 TEXT, 次数 TEXT, 拼音简码 TEXT);
CREATE TABLE 感染诊断列表 (诊断名称 TEXT, 拼音简码 TEXT);
CREATE TABLE 微生物列表 (微生物名称 TEXT, 拼音简码 TEXT);
CREATE TABLE 诊断列表 (诊断名称 TEXT, 拼音简码 TEXT);
CREATE TABLE 药物列表 (药物名称 TEXT, 单剂量 TEXT, DDD值 TEXT, 拼音简码 TEXT);
-- Each of these has a column named as its table (the combos' DisplayMember).
CREATE TABLE 医疗组 (医疗组 TEXT);
CREATE TABLE VTE评估时机 (VTE评估时机 TEXT);
CREATE TABLE VTE基础预防 (VTE基础预防 TEXT);
CREATE TABLE VTE物理预防 (VTE物理预防 TEXT);
CREATE TABLE VTE药物预防 (VTE药物预防 TEXT);
CREATE TABLE VTE辅助检查 (VTE辅助检查 TEXT);
CREATE TABLE VTE治疗措施 (VTE治疗措施 TEXT);
CREATE TABLE VTE事件 (VTE事件 TEXT);
CREATE TABLE 其他 (其他 TEXT);
-- The other version's 数据录入 (src/ICU质控软件/数据录入.vb) lists DVT预防措施 from here.
CREATE TABLE DVT (DVT预防措施 TEXT);
-- 登录: 权限 管理员 may change and delete every user's rows.
CREATE TABLE 用户 (用户名 TEXT, 密码 TEXT, 权限 TEXT);

-- Only what the program can't start without: the first account, and the rows that 录入's Fk
-- selects by default (SelectedIndex = 0 of 医疗组 and VTE评估时机).
INSERT INTO 用户 VALUES ('admin', 'admin', '管理员');
INSERT INTO 医疗组 VALUES ('未分组');
INSERT INTO VTE评估时机 VALUES ('入科');
